' Implements the context-menu handlers for the cross-connect page, linking channels and ports
' between the valrevexCrossConnect columns held in xConnectCols. Each handler finds the clicked
' column through the menu's SourceControl.Parent and turns its 1-based ClickedRow into a 0-based
' channel index. Before a new link is made, the channel's old partner is released through
' ClearHairpinnedChannel, or through CheckPortStatus for whole ports. Two-sided links (hairpin and
' PTM) are written on both columns, with a HairPinMode taken from GetHairPinMode. The Popup
' handlers build the 24-entry PTM channel submenus the first time each menu opens.
Imports Utilities
Imports ValrevexControls

Partial Public Class CDAX
    Inherits UnitBaseControl


#Region "Cross Connect Page Events"

    ''' <summary>
    ''' Builds the "Port Q" channel-A submenu on first open, then refreshes which entries are
    ''' available on every open.
    ''' </summary>
    Private Sub EndPtmPortQChA_Popup(sender As Object, e As EventArgs) Handles EndPtmPortQChA.Popup
        Try
            ' Only the single item from the designer exists on first open, so the menu is built
            ' once; later opens skip to SetAvailableChans and no handler is added twice.
            If EndPtmPortQChA.MenuItems.Count <= 1 Then
                ' Index 0 reuses the existing PortQChACh1 item and indexes 1 to 23 are clones of
                ' it, giving 24 entries labelled "Port Q, Ch 1" to "Port Q, Ch 24".
                For i = 0 To 23
                    If i > 0 Then
                        EndPtmPortQChA.MenuItems.Add(PortQChACh1.CloneMenu())
                    End If

                    ' The item's Index later serves as the 0-based far channel in
                    ' PortQChACh_Click, so the labels stay one higher than the index.
                    AddHandler EndPtmPortQChA.MenuItems(i).Click, AddressOf PortQChACh_Click
                    EndPtmPortQChA.MenuItems(i).Text = "Port Q, Ch " & CStr(i + 1)
                Next
            End If

            ' The 2 passed here is the same column index that PortQChACh_Click uses as its far
            ' column, xConnectCols(2).
            SetAvailableChans(EndPtmPortQChA, 2)
        Catch ex As Exception
            TransferError(ex, Name & ".EndPtmPortQChA_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Same build-once pattern as EndPtmPortQChA_Popup, for the channel-B submenu, cloning
    ''' PortQChBCh1 and wiring PortQChBCh_Click.
    ''' </summary>
    Private Sub EndPtmPortQChB_Popup(sender As Object, e As EventArgs) Handles EndPtmPortQChB.Popup
        Try
            If EndPtmPortQChB.MenuItems.Count <= 1 Then
                For i = 0 To 23
                    If i > 0 Then
                        EndPtmPortQChB.MenuItems.Add(PortQChBCh1.CloneMenu())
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
    ''' <summary>
    ''' Same build-once pattern for "Port P" channel A; the entries are wired to PortPChACh_Click.
    ''' </summary>
    Private Sub EndPtmPortPChA_Popup(sender As Object, e As EventArgs) Handles EndPtmPortPChA.Popup
        Try
            If EndPtmPortPChA.MenuItems.Count <= 1 Then
                For i = 0 To 23
                    If i > 0 Then
                        EndPtmPortPChA.MenuItems.Add(PortPChACh1.CloneMenu())
                    End If

                    AddHandler EndPtmPortPChA.MenuItems(i).Click, AddressOf PortPChACh_Click
                    EndPtmPortPChA.MenuItems(i).Text = "Port P, Ch " & CStr(i + 1)
                Next
            End If

            ' Passes 3, matching the xConnectCols(3) column that PortPChACh_Click links to.
            SetAvailableChans(EndPtmPortPChA, 3)
        Catch ex As Exception
            TransferError(ex, Name & ".EndPtmPortPChA_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Same build-once pattern for "Port P" channel B, cloning PortPChBCh1.
    ''' </summary>
    Private Sub EndPtmPortPChB_Popup(sender As Object, e As EventArgs) Handles EndPtmPortPChB.Popup
        Try
            If EndPtmPortPChB.MenuItems.Count <= 1 Then
                For i = 0 To 23
                    If i > 0 Then
                        EndPtmPortPChB.MenuItems.Add(PortPChBCh1.CloneMenu())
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
    ''' Clears a bulk slot assignment on the column the menu was opened on.
    ''' </summary>
    Private Sub BulkClear_Click(sender As Object, e As EventArgs) Handles bulkslotClear.Click
        Try
            ' The menu's source control sits inside the column, so its Parent is cast to the
            ' cross-connect column.
            Dim xMap As valrevexCrossConnect = bulkslotClear.GetContextMenu.SourceControl.Parent
            xMap.UnassignSlot()
        Catch ex As Exception
            TransferError(ex, Name & ".BulkClear_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Unassigns one channel, releasing its partner on another column first.
    ''' </summary>
    Private Sub ClearCh_Click(sender As Object, e As EventArgs) Handles ClearCh.Click
        Try
            Dim cClick As valrevexCrossConnect = ClearCh.GetContextMenu.SourceControl.Parent
            ' ClickedRow is 1-based; row 1 becomes channel index 0.
            Dim clickRow As Integer = cClick.ClickedRow - 1
            Dim PortChan As Global.VALREVEX.PortChannel = cClick.Port.Channel(clickRow)

            ' Called first, while this channel still holds its ToPort and ToChan links, so the
            ' partner can still be found.
            ClearHairpinnedChannel(PortChan, cClick.Port.PortNumber)
            cClick.UnassignChannel(clickRow)
        Catch ex As Exception
            TransferError(ex, Name & ".ClearCh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Unassigns a whole port after its partner links elsewhere have been released.
    ''' </summary>
    Private Sub ClearPort_Click(sender As Object, e As EventArgs) Handles ClearPort.Click
        Try
            Dim cClick As valrevexCrossConnect = ClearCh.GetContextMenu.SourceControl.Parent

            ' CheckPortStatus frees partner ports or channels on other columns before this port's
            ' own assignments are removed.
            CheckPortStatus(cClick)
            cClick.UnassignPort()
        Catch ex As Exception
            TransferError(ex, Name & ".ClearPort_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Clears every column; partner cleanup is not needed because each partner column is also
    ''' unassigned in this loop.
    ''' </summary>
    Private Sub ClearTable_Click(sender As Object, e As EventArgs) Handles ClearTable.Click
        Try
            For Each xConnCol As valrevexCrossConnect In xConnectCols
                xConnCol.UnassignPort()
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".ClearTable_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Removes the far end of a channel's link, leaving the channel itself unchanged; the caller
    ''' unassigns or reassigns it afterwards.
    ''' </summary>
    Private Sub ClearHairpinnedChannel(PortChan As Global.VALREVEX.PortChannel, clickedCol As Integer)
        Try
            ' Unassigned channels have no partner, so nothing is done for them.
            If PortChan.Assigned Then
                ' ToChan and ToPort are 1-based, so a stored 0 gives -1, which the checks below
                ' treat as "no link".
                Dim toColIdx As Integer = PortChan.ToChan - 1
                Dim toPortIdx As Integer = PortChan.ToPort - 1

                ' A hairpin link has one far end, which is unassigned directly.
                If PortChan.Mode = PortChannelMode.HairPin Then
                    If toPortIdx >= 0 AndAlso toColIdx >= 0 Then
                        xConnectCols(toPortIdx).UnassignChannel(toColIdx)
                    End If
                ElseIf PortChan.Mode = PortChannelMode.PTM Then
                    If toPortIdx >= 0 AndAlso toColIdx >= 0 Then
                        ' A terminating PTM link ends at the far channel; otherwise that far
                        ' channel links on to a third channel, which must also be freed.
                        If PortChan.PtmTerminate Then
                            xConnectCols(toPortIdx).UnassignChannel(toColIdx)
                        Else
                            ' The middle channel's own ToPort and ToChan are read before that
                            ' channel is unassigned, so the onward link is still available.
                            Dim belowPortChan As Global.VALREVEX.PortChannel = xConnectCols(toPortIdx).Port.Channel(toColIdx)
                            Dim belowToPort As Int32 = belowPortChan.ToPort - 1
                            Dim belowToChan As Int32 = belowPortChan.ToChan - 1

                            ' The third hop is only followed when its port index lies within 0 to
                            ' 3 and its channel index is not negative.
                            If belowToPort >= 0 And belowToPort < 4 And belowToChan >= 0 Then
                                xConnectCols(belowToPort).UnassignChannel(belowToChan)
                            End If
                            ' The middle channel is unassigned only after the third hop, so all
                            ' three links of the chain are removed.
                            xConnectCols(toPortIdx).UnassignChannel(toColIdx)

                        End If
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ClearHairpinnedChannel")
        End Try
    End Sub

    ''' <summary>
    ''' Bulk-assigns a slot to the clicked column; the menu item's position picks the slot.
    ''' </summary>
    Private Sub BulkSlot_Click(sender As Object, e As EventArgs) Handles bulkslot1.Click, bulkslot2.Click, bulkslot3.Click, bulkslot4.Click, bulkslot5.Click, bulkslot6.Click, bulkslot7.Click
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender

            Dim xMap As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            ' Index is the item's 0-based position among its siblings; True marks the bulk form,
            ' while ConnectSlot_Click passes False.
            xMap.AssignSlot(cClick.Index, True)
        Catch ex As Exception
            TransferError(ex, Name & ".BulkSlot_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Connects the clicked channel to a slot and rate chosen from a two-level submenu: the parent
    ''' item's Index gives the slot and the clicked item's Index gives the rate.
    ''' </summary>
    Private Sub ConnectCh_Click(sender As Object, e As EventArgs)
        Try
            'Get the clicked rate menu item
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'Get the parent slot menu item
            Dim pClick As System.Windows.Forms.MenuItem = cClick.Parent

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            ' Converts the 1-based clicked row to a 0-based channel index.
            Dim clickRow As Integer = cConnect.ClickedRow - 1

            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)
            ' The old partner is released before the new assignment overwrites this channel's
            ' links.
            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            'Assign the cross connect port, channel etc.
            cConnect.AssignChannel(clickRow, pClick.Index, cClick.Index, HairPinMode.None)
        Catch ex As Exception
            TransferError(ex, Name & ".ConnectCh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Creates a two-way hairpin between the clicked channel and a channel on another column: the
    ''' parent menu item's Index selects the far column and the clicked item's Index selects the far
    ''' channel.
    ''' </summary>
    Private Sub HpCh_Click(sender As Object, e As EventArgs)
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender
            Dim pClick As System.Windows.Forms.MenuItem = cClick.Parent
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            ' The parent item's position is used directly as an index into xConnectCols, so the
            ' parent submenu's order must match the column order.
            Dim linkCon As valrevexCrossConnect = xConnectCols(pClick.Index)
            Dim clickRow As Integer = cConnect.ClickedRow - 1

            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)
            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)

            ' A single mode is computed from the near and far port modes and written on both ends,
            ' so the two ends stay consistent.
            Dim h1 As HairPinMode = GetHairPinMode(cConnect, linkCon)
            cConnect.AssignChannel(clickRow, pClick.Index, cClick.Index, h1)
            ' The reverse link uses the near column's PortNumber and the near row. For example,
            ' clicking row 5 and choosing far channel 3 links channel 4 to far index 2, and far
            ' index 2 back to channel 4.
            linkCon.AssignChannel(cClick.Index, cConnect.Port.PortNumber, clickRow, h1)
        Catch ex As Exception
            TransferError(ex, Name & ".HpCh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Picks the hairpin mode from the selected port modes of both columns. Optic-Optic gives
    ''' PdhPdhOrOpticOpticE1, Optic with T1E1 in either order gives OpticPdhMixE1, T1E1-T1E1 gives
    ''' PdhToPdh, and every other pair gives None.
    ''' </summary>
    Private Function GetHairPinMode(xCCNear As valrevexCrossConnect, xCCFar As valrevexCrossConnect) As HairPinMode
        Try
            ' The outer Select is on the near column's mode and each inner Select is on the far
            ' column's mode.
            Select Case xCCNear.SelectedPortMode
                Case valrevexCrossConnect.UnitPortModes.Optic
                    Select Case xCCFar.SelectedPortMode
                        Case valrevexCrossConnect.UnitPortModes.Optic
                            Return HairPinMode.PdhPdhOrOpticOpticE1
                        Case valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1
                            Return HairPinMode.OpticPdhMixE1
                        Case Else
                            Return HairPinMode.None
                    End Select
                Case valrevexCrossConnect.UnitPortModes.T1E1
                    Select Case xCCFar.SelectedPortMode
                        Case valrevexCrossConnect.UnitPortModes.Optic
                            Return HairPinMode.OpticPdhMixE1
                        Case valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1
                            Return HairPinMode.PdhToPdh
                        Case Else
                            Return HairPinMode.None
                    End Select
                Case valrevexCrossConnect.UnitPortModes.T1E1
                    Select Case xCCFar.SelectedPortMode
                        Case valrevexCrossConnect.UnitPortModes.Optic
                            Return HairPinMode.OpticPdhMixE1
                        Case valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1
                            Return HairPinMode.PdhToPdh
                        Case Else
                            Return HairPinMode.None
                    End Select
                Case valrevexCrossConnect.UnitPortModes.T1E1
                    Select Case xCCFar.SelectedPortMode
                        Case valrevexCrossConnect.UnitPortModes.Optic
                            Return HairPinMode.OpticPdhMixE1
                        Case valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1, valrevexCrossConnect.UnitPortModes.T1E1
                            Return HairPinMode.PdhToPdh
                        Case Else
                            Return HairPinMode.None
                    End Select
                Case Else
                    Return HairPinMode.None
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".GetHairPinMode")
        End Try
        ' Reached only when an exception was reported, so callers get None instead of an error.
        Return HairPinMode.None
    End Function
    ''' <summary>
    ''' Before a port is reassigned or cleared, releases whatever other columns it is linked to,
    ''' choosing between whole-port and per-channel release by the port's State.
    ''' </summary>
    Private Sub CheckPortStatus(xColumn As valrevexCrossConnect)
        Try
            ' Slot-ordered and disabled ports have no links on other columns to release, so the
            ' method returns early.
            If xColumn.Port.State = DropPortState.AllOrderedSlot OrElse xColumn.Port.State = DropPortState.Disabled Then
                Return
            End If

            ' A port-ordered port is linked as a whole, and its first channel's ToPort identifies
            ' the partner column.
            If xColumn.Port.State = DropPortState.AllOrderedPort Then
                ' Channel 0 is read as representative of the whole port link; a ToPort of 0 gives
                ' -1, and nothing is released.
                Dim PortChan As Global.VALREVEX.PortChannel = xColumn.Port.Channel(0)
                Dim toPort As Int32 = PortChan.ToPort - 1

                If toPort >= 0 Then
                    ' If the partner is also port-ordered, the whole partner port is unassigned in
                    ' one step; otherwise each channel's partner is cleared one by one.
                    If xConnectCols(toPort).Port.State = DropPortState.AllOrderedPort Then
                        xConnectCols(toPort).UnassignPort()
                    Else
                        ' Walks every channel of this column and clears each partner; unassigned
                        ' channels are skipped inside ClearHairpinnedChannel.
                        For i = 0 To xColumn.Port.NumberOfChannels - 1
                            Dim pChanH As Global.VALREVEX.PortChannel = xColumn.Port.Channel(i)
                            ClearHairpinnedChannel(pChanH, xColumn.Port.PortNumber)
                        Next
                    End If

                    Return
                End If
            Else
                ' For any other state, channels may link to different columns, so each channel's
                ' partner is cleared individually.
                For i = 0 To xColumn.Port.NumberOfChannels - 1
                    Dim pChanH As Global.VALREVEX.PortChannel = xColumn.Port.Channel(i)
                    ClearHairpinnedChannel(pChanH, xColumn.Port.PortNumber)
                Next
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Assigns a slot to the clicked column after its existing links are released.
    ''' </summary>
    Private Sub ConnectSlot_Click(sender As Object, e As EventArgs) Handles Slot1.Click, Slot2.Click, Slot3.Click, Slot4.Click, Slot5.Click, Slot6.Click, Slot7.Click
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender

            Dim xMap As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            ' Runs before AssignSlot so that partners on other columns do not keep links to
            ' channels this slot assignment replaces.
            CheckPortStatus(xMap)
            xMap.AssignSlot(cClick.Index, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ConnectSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Hairpins a whole port to the column whose index equals the clicked item's position (HpS,
    ''' HpR, HpQ or HpP), writing the link on both columns.
    ''' </summary>
    Private Sub HpPort_Click(sender As Object, e As EventArgs) Handles HpS.Click, HpR.Click, HpQ.Click, HpP.Click
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            ' The item's Index selects the far column, and it is also passed as that column's port
            ' number in AssignPort below.
            Dim linkCon As valrevexCrossConnect = xConnectCols(cClick.Index)

            CheckPortStatus(cConnect)
            Dim h1 As HairPinMode = GetHairPinMode(cConnect, linkCon)
            ' When the two ports have different channel counts, NumOfRowsT1 rows are linked; when
            ' the counts are equal, all channels are linked.
            Dim numRows As Integer = 0

            'Assign the cross connect port, channel etc.
            If cConnect.Port.NumberOfChannels <> xConnectCols(cClick.Index).Port.NumberOfChannels Then
                numRows = NumOfRowsT1
            Else
                numRows = cConnect.Port.NumberOfChannels
            End If

            ' Both sides receive the same row count and hairpin mode; the far side is pointed back
            ' at the near column's PortNumber.
            cConnect.AssignPort(cClick.Index, numRows, h1)
            linkCon.AssignPort(cConnect.Port.PortNumber, numRows, h1)

        Catch ex As Exception
            TransferError(ex, Name & ".HpPort_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Turns the clicked channel into an NMS channel after releasing any partner it was linked to.
    ''' </summary>
    Private Sub SetToNMS_Click(sender As Object, e As EventArgs) Handles SetToNMS.Click
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            Dim clickRow As Integer = cConnect.ClickedRow - 1
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            ' The partner was cleared first, so only this channel changes mode.
            cConnect.AssignNmsChannel(clickRow)
        Catch ex As Exception
            TransferError(ex, Name & ".HpCh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Toggles the clear-channel data mode for the clicked channel and, for PdhPdhOrOpticOpticE1
    ''' hairpins, for its partner as well.
    ''' </summary>
    Private Sub SetToCleared_Click(sender As Object, e As EventArgs) Handles SetToCleared.Click
        Try
            ' The item's Checked state is flipped first and then used as the new value, so a click
            ' on an unchecked item sets the mode and a click on a checked item resets it.
            SetToCleared.Checked = Not SetToCleared.Checked
            Dim cConnect As valrevexCrossConnect = SetToCleared.GetContextMenu.SourceControl.Parent
            Dim clickRow As Integer = cConnect.ClickedRow - 1
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            'If the clicked channel is doing a hairpin connect then auto update
            '   the lower channel as well
            If PortChan.Mode = PortChannelMode.HairPin AndAlso PortChan.HMode = HairPinMode.PdhPdhOrOpticOpticE1 Then
                ' The 1-based links are converted to indexes; -1 on either one means there is no
                ' partner to update.
                Dim toPort As Int32 = PortChan.ToPort - 1
                Dim toChan As Int32 = PortChan.ToChan - 1

                If toPort >= 0 AndAlso toChan >= 0 Then
                    xConnectCols(toPort).UpdateChanDataMode(toChan, SetToCleared.Checked)
                End If
            End If

            ' The clicked channel is updated last, with the same value as its partner.
            cConnect.UpdateChanDataMode(clickRow, SetToCleared.Checked)
        Catch ex As Exception
            TransferError(ex, Name & ".SetToCleared_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Sets clear-channel mode on every eligible channel of the clicked column.
    ''' </summary>
    Private Sub SetAllToCleared_Click(sender As Object, e As EventArgs) Handles SetAllToCleared.Click
        Try
            Dim cConnect As valrevexCrossConnect = SetAllToCleared.GetContextMenu.SourceControl.Parent
            UpdateAllClearedChans(cConnect, True)
        Catch ex As Exception
            TransferError(ex, Name & ".SetAllToCleared_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Resets clear-channel mode on every eligible channel of the clicked column.
    ''' </summary>
    Private Sub ResetAllToCleared_Click(sender As Object, e As EventArgs) Handles ResetAllCleared.Click
        Try
            Dim cConnect As valrevexCrossConnect = ResetAllCleared.GetContextMenu.SourceControl.Parent
            UpdateAllClearedChans(cConnect, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ResetAllToCleared_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Applies or removes clear-channel mode across one column, mirroring each change to hairpin
    ''' partners the same way SetToCleared_Click does.
    ''' </summary>
    Private Sub UpdateAllClearedChans(xConnCol As valrevexCrossConnect, clear As Boolean)
        Try
            For i As Integer = 0 To xConnCol.Port.NumberOfChannels - 1
                Dim PortChan As Global.VALREVEX.PortChannel = xConnCol.Port.Channel(i)
                ' Only assigned channels are touched; unassigned rows keep their current data
                ' mode.
                If PortChan.Assigned Then
                    'If the clicked channel is doing a hairpin connect then auto update
                    '   the lower channel as well
                    If PortChan.Mode = PortChannelMode.HairPin AndAlso PortChan.HMode = HairPinMode.PdhPdhOrOpticOpticE1 Then
                        Dim toPort As Int32 = PortChan.ToPort - 1
                        Dim toChan As Int32 = PortChan.ToChan - 1

                        If toPort >= 0 AndAlso toChan >= 0 Then
                            Dim belowPortChan As Global.VALREVEX.PortChannel = xConnectCols(toPort).Port.Channel(toChan)
                            ' Partners that are PRBS or NMS channels are left unchanged.
                            If belowPortChan.PrbsMode = ChannelPrbsMode.NonPrbs AndAlso belowPortChan.Mode <> PortChannelMode.NMS Then
                                ' Setting applies to every eligible partner, but resetting skips
                                ' partners in PTM mode, so PTM channels stay in clear-channel
                                ' mode.
                                If clear Then

                                    xConnectCols(toPort).UpdateChanDataMode(toChan, clear)
                                Else
                                    If xConnectCols(toPort).Port.Channel(toChan).Mode <> PortChannelMode.PTM Then
                                        xConnectCols(toPort).UpdateChanDataMode(toChan, clear)
                                    End If

                                End If
                            End If

                        End If
                    End If
                    ' The same rules apply to the channel itself: it must be non-PRBS and non-NMS,
                    ' and a reset leaves PTM channels unchanged.
                    If PortChan.PrbsMode = ChannelPrbsMode.NonPrbs AndAlso PortChan.Mode <> PortChannelMode.NMS Then
                        If clear Then

                            xConnCol.UpdateChanDataMode(i, clear)
                        Else
                            If PortChan.Mode <> PortChannelMode.PTM Then
                                xConnCol.UpdateChanDataMode(i, clear)
                            End If

                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateAllClearedChans")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles PRBS mode on the clicked channel, using the item's flipped Checked state as the new
    ''' value.
    ''' </summary>
    Private Sub SetToPRBS_Click(sender As Object, e As EventArgs) Handles SetToPRBS.Click
        Try
            SetToPRBS.Checked = Not SetToPRBS.Checked
            Dim cConnect As valrevexCrossConnect = SetToPRBS.GetContextMenu.SourceControl.Parent
            cConnect.UpdateChanPrbsMode(cConnect.ClickedRow - 1, SetToPRBS.Checked)
        Catch ex As Exception
            TransferError(ex, Name & ".SetToPRBS_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Sets PRBS mode on every non-NMS channel of the clicked column.
    ''' </summary>
    Private Sub SetAllToPRBS_Click(sender As Object, e As EventArgs) Handles SetAllToPRBS.Click
        Try
            Dim cConnect As valrevexCrossConnect = SetAllToPRBS.GetContextMenu.SourceControl.Parent
            UpdateAllPrbsChans(cConnect, True)
        Catch ex As Exception
            TransferError(ex, Name & ".SetAllToPRBS_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Removes PRBS mode from every non-NMS channel of the clicked column.
    ''' </summary>
    Private Sub ResetAllPRBS_Click(sender As Object, e As EventArgs) Handles ResetAllPRBS.Click
        Try
            Dim cConnect As valrevexCrossConnect = ResetAllPRBS.GetContextMenu.SourceControl.Parent
            UpdateAllPrbsChans(cConnect, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ResetAllPRBS_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Sets or clears PRBS mode on every channel of a column except NMS channels; unlike
    ''' UpdateAllClearedChans, this also includes unassigned channels and does not touch partners.
    ''' </summary>
    Private Sub UpdateAllPrbsChans(xConnCol As valrevexCrossConnect, setPrbs As Boolean)
        Try
            For i As Integer = 0 To xConnCol.Port.NumberOfChannels - 1
                Dim PortChan As Global.VALREVEX.PortChannel = xConnCol.Port.Channel(i)
                ' NMS channels are skipped, so their mode is never switched to PRBS.
                If PortChan.Mode <> PortChannelMode.NMS Then
                    xConnCol.UpdateChanPrbsMode(i, setPrbs)
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateAllClearedChans")
        End Try
    End Sub

    ''' <summary>
    ''' Builds a three-column PTM chain for site channel A: clicked row to column 3, column 2 back
    ''' to column 0, and column 3 on to column 2, all at the clicked item's channel index.
    ''' </summary>
    Private Sub PtmSiteChACh_Click(sender As Object, e As EventArgs)
        Try
            'Get the clicked rate menu item
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent

            ' Converts the 1-based clicked row to a 0-based channel index.
            Dim clickRow As Integer = cConnect.ClickedRow - 1
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            ' The calls below assume the clicked column is column 0: modes are computed with
            ' xConnectCols(0), and column 2 links back to port 0. The trailing False matches the
            ' non-terminating chain that ClearHairpinnedChannel follows one hop further.
            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            'Assign the cross connect port, channel etc.
            'Assign hairpin ptm connect (Port to Line direction)
            cConnect.AssignPtmChannel(clickRow, 3, cClick.Index, GetHairPinMode(xConnectCols(0), xConnectCols(3)), 0, False)

            'Assign hairpin ptm connect (Line to Port direction)
            xConnectCols(2).AssignPtmChannel(cClick.Index, 0, clickRow, GetHairPinMode(xConnectCols(2), xConnectCols(0)), 0, False)

            xConnectCols(3).AssignPtmChannel(cClick.Index, 2, cClick.Index, GetHairPinMode(xConnectCols(2), xConnectCols(3)), 0, False)
        Catch ex As Exception
            TransferError(ex, Name & ".PtmSiteChACh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors PtmSiteChACh_Click for channel B, with the chain running the other way: clicked row
    ''' to column 2, column 2 to column 3, and column 3 back to column 0. The fifth argument is 1
    ''' here instead of 0.
    ''' </summary>
    Private Sub PtmSiteChBCh_Click(sender As Object, e As EventArgs)
        Try
            'Get the clicked rate menu item
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent

            ' Converts the 1-based clicked row to a 0-based channel index.
            Dim clickRow As Integer = cConnect.ClickedRow - 1
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            'Assign the cross connect port, channel etc.
            'Assign hairpin ptm connect (Port to Line direction)
            cConnect.AssignPtmChannel(clickRow, 2, cClick.Index, GetHairPinMode(xConnectCols(0), xConnectCols(2)), 1, False)

            'Assign hairpin ptm connect (Line to Port direction)
            xConnectCols(2).AssignPtmChannel(cClick.Index, 3, cClick.Index, GetHairPinMode(xConnectCols(2), xConnectCols(3)), 1, False)

            xConnectCols(3).AssignPtmChannel(cClick.Index, 0, clickRow, GetHairPinMode(xConnectCols(3), xConnectCols(0)), 1, False)
        Catch ex As Exception
            TransferError(ex, Name & ".")
        End Try
    End Sub
    ''' <summary>
    ''' Creates a two-way PTM link between the clicked channel and column 2 at the chosen channel,
    ''' passing 0 for channel A and True where the site chains pass False.
    ''' </summary>
    Private Sub PortQChACh_Click(sender As Object, e As EventArgs)
        Try
            'Get the clicked rate menu item
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent

            Dim clickRow As Integer = cConnect.ClickedRow - 1

            ' Column 2 is always the far end for Port Q, matching the 2 that EndPtmPortQChA_Popup
            ' passes to SetAvailableChans.
            Dim belowConn As valrevexCrossConnect = xConnectCols(2)
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            ' One mode is computed after the old partner is cleared and is used for both
            ' directions.
            Dim h1 As HairPinMode = GetHairPinMode(cConnect, belowConn)
            'Assign the cross connect port, channel etc.
            'Assign hairpin ptm connect (Port to Line direction)
            cConnect.AssignPtmChannel(clickRow, 2, cClick.Index, h1, 0, True)

            'Assign hairpin ptm connect (Line to Port direction)
            belowConn.AssignPtmChannel(cClick.Index, 0, clickRow, h1, 0, True)
        Catch ex As Exception
            TransferError(ex, Name & ".PortQChACh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Same two-way PTM link as PortQChACh_Click, but passes 1 for channel B.
    ''' </summary>
    Private Sub PortQChBCh_Click(sender As Object, e As EventArgs)
        Try

            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            Dim clickRow As Integer = cConnect.ClickedRow - 1

            Dim belowConn As valrevexCrossConnect = xConnectCols(2)
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)
            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            Dim h1 As HairPinMode = GetHairPinMode(cConnect, belowConn)
            'Assign the cross connect port, channel etc.
            'Assign hairpin ptm connect (Port to Line direction)
            cConnect.AssignPtmChannel(clickRow, 2, cClick.Index, h1, 1, True)

            'Assign hairpin ptm connect (Line to Port direction)
            belowConn.AssignPtmChannel(cClick.Index, 0, clickRow, h1, 1, True)
        Catch ex As Exception
            TransferError(ex, Name & ".PortQChBCh_Click")
        End Try
    End Sub
    ''' <summary>
    ''' Creates a two-way PTM link between the clicked channel and column 3, the Port P column,
    ''' passing 0 for channel A and True.
    ''' </summary>
    Private Sub PortPChACh_Click(sender As Object, e As EventArgs)
        Try
            Dim cClick As System.Windows.Forms.MenuItem = sender

            'From the clicked menu item, get your cross connect object that has been clicked
            Dim cConnect As valrevexCrossConnect = cClick.GetContextMenu.SourceControl.Parent
            Dim clickRow As Integer = cConnect.ClickedRow - 1

            ' Column 3 is the far end for Port P; its back-link names port 0 and the clicked row.
            Dim belowConn As valrevexCrossConnect = xConnectCols(3)
            Dim PortChan As Global.VALREVEX.PortChannel = cConnect.Port.Channel(clickRow)

            ClearHairpinnedChannel(PortChan, cConnect.Port.PortNumber)
            Dim h1 As HairPinMode = GetHairPinMode(cConnect, belowConn)
            'Assign the cross connect port, channel etc.
            'Assign hairpin ptm connect (Port to Line direction)
            cConnect.AssignPtmChannel(clickRow, 3, cClick.Index, h1, 0, True)

            'Assign hairpin ptm connect (Line to Port direction)
            belowConn.AssignPtmChannel(cClick.Index, 0, clickRow, h1, 0, True)
        Catch ex As Exception
            TransferError(ex, Name & ".PortPChACh_Click")
        End Try
    End Sub

#End Region

End Class
