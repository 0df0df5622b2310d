' Handles the context-menu popups and clicks of the cross-connect grid, where each column is a
' valrevexCrossConnect held in xConnectCols. Each handler finds the column that opened the menu
' through GetContextMenu.SourceControl.Parent, and channel actions turn its 1-based ClickedRow
' into a zero-based channel index. Before a channel or port is reassigned or cleared,
' ClearHairpinnedChannel or CheckPortStatus runs first, while the near end still holds its
' ToPort/ToChan link, so the far end of a hairpin is released too. Hairpin links are written to
' both columns with a mode from GetHairPinMode, and cleared-data and PRBS flags are pushed per
' channel through the column's update methods. Exceptions are passed to TransferError tagged with
' the handler's name.
Imports VALREVEX.valrevexControls

''' <summary>
''' This is the interface class for the CDAXv3 subunit.
''' </summary>
Partial Public Class CDAXv3
    Inherits UnitBaseControl

    ''' <summary>
    ''' Dynamically populates the available channels for the far end PTM SAR menus.
    ''' </summary>
    Private Sub EndPtmPortQChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortQChA.Popup
        ' Popup handler for the Port Q channel A submenu; it fills the submenu with one item per
        ' row and then refreshes which entries can be chosen.
        Try
            Dim numOfRows As Integer
            Dim chan As Integer
            ' The submenu is built only once. While it still holds just its single design-time
            ' item, it is grown to one item per row. Later popups skip this block, so click
            ' handlers are not attached a second time.
            If (EndPtmPortQChA.MenuItems.Count <= 1) Then
                ' The row count defaults to the T1 count and is switched to the E1 count only when
                ' the unit option equals m_E1Option.
                numOfRows = NumOfRowsT1
                If m_UnitOption = m_E1Option Then numOfRows = NumOfRowsE1
                For chan = 0 To (numOfRows - 1)
                    ' Item 0 is the existing design-time item and is reused, so a row count of N
                    ' adds N-1 clones of PortQChACh1 at indices 1 to N-1.
                    If chan > 0 Then EndPtmPortQChA.MenuItems.Add(Me.PortQChACh1.CloneMenu())
                    AddHandler EndPtmPortQChA.MenuItems(chan).Click, AddressOf PortQChACh_Click
                    ' Labels are 1-based: index 0 shows "Port Q, Ch 1" and index 5 shows "Port Q,
                    ' Ch 6".
                    EndPtmPortQChA.MenuItems(chan).Text = "Port Q, Ch " & (chan + 1)
                Next
            End If

            ' This runs on every popup, including after the first build, so availability always
            ' reflects the current assignments. It is given the submenu, the port and the array
            ' index of the column the menu was opened on.
            SetAvailableChans(EndPtmPortQChA, DpArrayIndex.PORTQ, CType(EndPtmPortQChA.GetContextMenu.SourceControl.Parent, valrevexCrossConnect).valrevexDpArrayIndex)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".EndPtmPortQChA_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Same build-once-then-refresh pattern as the channel A popup, for the Port Q channel B
    ''' submenu and its own click handler.
    ''' </summary>
    Private Sub EndPtmPortQChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortQChB.Popup
        Try
            Dim numOfRows As Integer
            Dim chan As Integer
            If (EndPtmPortQChB.MenuItems.Count <= 1) Then
                numOfRows = NumOfRowsT1
                If m_UnitOption = m_E1Option Then numOfRows = NumOfRowsE1
                For chan = 0 To (numOfRows - 1)
                    If chan > 0 Then EndPtmPortQChB.MenuItems.Add(Me.PortQChBCh1.CloneMenu())
                    AddHandler EndPtmPortQChB.MenuItems(chan).Click, AddressOf PortQChBCh_Click
                    EndPtmPortQChB.MenuItems(chan).Text = "Port Q, Ch " & (chan + 1)
                Next
            End If

            SetAvailableChans(EndPtmPortQChB, DpArrayIndex.PORTQ, CType(EndPtmPortQChA.GetContextMenu.SourceControl.Parent, valrevexCrossConnect).valrevexDpArrayIndex)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".EndPtmPortQChB_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for the Port P channel A submenu, with Port P labels and DpArrayIndex.PORTP
    ''' passed to SetAvailableChans.
    ''' </summary>
    Private Sub EndPtmPortPChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortPChA.Popup
        Try
            Dim numOfRows As Integer
            Dim chan As Integer
            If (EndPtmPortPChA.MenuItems.Count <= 1) Then
                numOfRows = NumOfRowsT1
                If m_UnitOption = m_E1Option Then numOfRows = NumOfRowsE1
                For chan = 0 To (numOfRows - 1)
                    If chan > 0 Then EndPtmPortPChA.MenuItems.Add(Me.PortPChACh1.CloneMenu())
                    AddHandler EndPtmPortPChA.MenuItems(chan).Click, AddressOf PortPChACh_Click
                    EndPtmPortPChA.MenuItems(chan).Text = "Port P, Ch " & (chan + 1)
                Next
            End If

            SetAvailableChans(EndPtmPortPChA, DpArrayIndex.PORTP, CType(EndPtmPortQChA.GetContextMenu.SourceControl.Parent, valrevexCrossConnect).valrevexDpArrayIndex)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".EndPtmPortPChA_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern for the Port P channel B submenu.
    ''' </summary>
    Private Sub EndPtmPortPChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles EndPtmPortPChB.Popup
        Try
            Dim numOfRows As Integer
            Dim chan As Integer
            If (EndPtmPortPChB.MenuItems.Count <= 1) Then
                numOfRows = NumOfRowsT1
                If m_UnitOption = m_E1Option Then numOfRows = NumOfRowsE1
                For chan = 0 To (numOfRows - 1)
                    If chan > 0 Then EndPtmPortPChB.MenuItems.Add(Me.PortPChBCh1.CloneMenu())
                    AddHandler EndPtmPortPChB.MenuItems(chan).Click, AddressOf PortPChBCh_Click
                    EndPtmPortPChB.MenuItems(chan).Text = "Port P, Ch " & (chan + 1)
                Next
            End If

            SetAvailableChans(EndPtmPortPChB, DpArrayIndex.PORTP, CType(EndPtmPortQChA.GetContextMenu.SourceControl.Parent, valrevexCrossConnect).valrevexDpArrayIndex)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".EndPtmPortPChB_Popup")
        End Try
    End Sub


    Private Sub BulkClear_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bulkslotClear.Click
        Try
            Dim xCC As valrevexCrossConnect
            ' The column is the parent of the control the context menu was opened on, which is how
            ' every handler here locates the column it acts on.
            xCC = CType(bulkslotClear.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            xCC.UnassignSlot()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".BulkClear_Click")
        End Try
    End Sub

    Private Sub ClearCh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearCh.Click
        Try
            Dim xCC As valrevexCrossConnect
            Dim chan As Integer
            xCC = CType(ClearCh.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)

            ' ClickedRow is 1-based, so clicking the first row gives channel index 0.
            chan = xCC.ClickedRow - 1
            Dim portChan As PortChannel = xCC.Port.Channel(chan)

            'If Port mode is CDAX or EthernX and the channel is hairpinned, then clear the channels at the
            '  other side of the connection.
            ClearHairpinnedChannel(portChan, xCC.Port.PortNumber)

            ' This comes after ClearHairpinnedChannel, which needs portChan's link to the far end
            ' to find and clear the other side.
            xCC.UnassignChannel(chan)
            xCC.UpdateColumn(True)
            ' Under new E1 firmware with hardware protection, or under desynchronous protection
            ' when this column is index 2 or 3, the partner column is redrawn as well. IIf maps 2
            ' to 3 and anything else to 2; for example, index 0 under hardware protection
            ' refreshes column 2.
            If (Me.UsingNewE1Firmware And m_UnitE1Protection = UnitE1Protection.HARDWARE) Or (m_UnitE1Protection = UnitE1Protection.DESYNCHRONOUS And (xCC.valrevexDpArrayIndex = 2 Or xCC.valrevexDpArrayIndex = 3)) Then xConnectCols(IIf(xCC.valrevexDpArrayIndex = 2, 3, 2)).UpdateColumn(True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ClearCh_Click")
        End Try
    End Sub
    Private Sub ClearPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearPort.Click
        Try
            Dim xCC As valrevexCrossConnect
            xCC = CType(ClearCh.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' The hairpin partners of this port are released first, while its channel links are
            ' still readable, and only then is the port itself unassigned.
            CheckPortStatus(xCC)
            xCC.UnassignPort()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ClearPort_Click")
        End Try
    End Sub

    Private Sub ClearTable_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTable.Click
        Try

            Dim xCC As valrevexCrossConnect
            ' Every column is unassigned as a whole port. No hairpin cleanup is done because all
            ' ends are being cleared anyway.
            For Each xCC In xConnectCols
                xCC.UnassignPort()
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ClearTable_Click")
        End Try
    End Sub

    ''' <summary>
    ''' This subroutine should be called anytime a channel is going to be cleared by the user.  The original
    ''' channel could be hooked up to the near end PDM in hairpinned mode, which means there is another
    ''' channel that also must be cleared.
    ''' </summary>
    Private Sub ClearHairpinnedChannel(ByVal PortChan As PortChannel, ByVal clickedCol As Integer)
        Try
            ' An unassigned channel has no far end, so nothing is cleared or refreshed.
            If PortChan.Assigned Then
                ' ToPort and ToChan are 1-based. A zero value yields -1, and the index checks
                ' below treat that as having no link.
                Dim farChanIndex As Integer = (PortChan.ToChan - 1)
                Dim farPortIndex As Integer = (PortChan.ToPort - 1)

                ' In a plain hairpin, only the directly linked channel is unassigned.
                If PortChan.Mode = PortChannelMode.HairPin Then
                    If farPortIndex >= 0 AndAlso farChanIndex >= 0 Then xConnectCols(farPortIndex).UnassignChannel(farChanIndex)
                ElseIf PortChan.Mode = PortChannelMode.PTM Then
                    If farPortIndex >= 0 AndAlso farChanIndex >= 0 Then
                        If PortChan.PtmTerminate Then
                            xConnectCols(farPortIndex).UnassignChannel(farChanIndex)
                        Else
                            Dim cDAXChan As PortChannel
                            ' The intermediate channel's own link is read before it is unassigned,
                            ' because that link is the only way to find the next hop.
                            cDAXChan = xConnectCols(farPortIndex).Port.Channel(farChanIndex)
                            Dim farFarPortIndex As Integer = cDAXChan.ToPort - 1 'Could range from 0 - 3
                            Dim farFarChanIndex As Integer = cDAXChan.ToChan - 1
                            ' The second-hop port index is accepted only from 0 to 3. For example,
                            ' if the far channel points to port 1, channel 7, column 0 channel 6
                            ' is cleared, and then the intermediate channel is cleared.
                            If farFarPortIndex >= 0 And farFarPortIndex < 4 And farFarChanIndex >= 0 Then
                                xConnectCols(farFarPortIndex).UnassignChannel(farFarChanIndex)
                            End If
                            'Clear the hairpinned CDAX channel
                            xConnectCols(farPortIndex).UnassignChannel(farChanIndex)
                        End If
                    End If
                ElseIf PortChan.Mode = PortChannelMode.PTM Then
                    If (Me.UsingNewE1Firmware And m_UnitE1Protection = UnitE1Protection.DESYNCHRONOUS And (clickedCol = 2 Or clickedCol = 3)) Then
                        xConnectCols(IIf(clickedCol = 2, 3, 2)).UnassignChannel(PortChan.Index)
                    End If

                End If
                ' The partner column is refreshed using the same rule as ClearCh_Click, but keyed
                ' on the far port index. For example, farPortIndex 3 refreshes column 2.
                If (Me.UsingNewE1Firmware And m_UnitE1Protection = UnitE1Protection.HARDWARE) Or (m_UnitE1Protection = UnitE1Protection.DESYNCHRONOUS And (farPortIndex = 2 Or farPortIndex = 3)) Then xConnectCols(IIf(farPortIndex = 2, 3, 2)).UpdateColumn(True)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ClearHairpinnedChannel")
        End Try
    End Sub
   
    ''' <summary>
    ''' Handles all seven bulk slot items. Each item's position in its menu becomes the slot index
    ''' passed to AssignSlot.
    ''' </summary>
    Private Sub BulkSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bulkslot1.Click, bulkslot2.Click, bulkslot3.Click, bulkslot4.Click, bulkslot5.Click, bulkslot6.Click, bulkslot7.Click
        Try
            Dim xCC As valrevexCrossConnect
            Dim mI As MenuItem = CType(sender, MenuItem)
            xCC = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' The True argument marks a bulk assignment; ConnectSlot_Click passes False for the
            ' same call.
            xCC.AssignSlot(mI.Index, True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".BulkSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so it runs only for menu items it is attached to at run
    ''' time. It makes a one-way connection to a far port and channel.
    ''' </summary>
    Private Sub ConnectCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim xCC As valrevexCrossConnect
            Dim chan As Integer
            Dim mI As MenuItem = CType(sender, MenuItem)
            ' The parent submenu's position supplies the far port index and the clicked item's
            ' position supplies the far channel index.
            Dim mIParent As MenuItem = CType(mI.Parent, MenuItem)
            xCC = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)


            chan = xCC.ClickedRow - 1
            Dim portChan As PortChannel = xCC.Port.Channel(chan)

            'If Port mode is CDAX or EthernX and the channel is hairpinned, then clear the channels at the
            '  other side of the connection.
            ClearHairpinnedChannel(portChan, xCC.Port.PortNumber)

            ' Only the near column is written, with HairPinMode.None. The far column is not given
            ' a link back, unlike in HpCh_Click.
            xCC.AssignChannel(chan, mIParent.Index, mI.Index, HairPinMode.None)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConnectCh_Click")
        End Try
    End Sub

    Private Sub HpCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            'The portformer is the port of the CDAX card that is the one that
            'you clicked on in the contextmenu.
            Dim portFormer As valrevexCrossConnect
            'The far end port and channel is that which you are actually hairpinned to.
            Dim hPort As valrevexCrossConnect
            Dim hChan As Integer
            Dim hMode As HairPinMode

            Dim mI As MenuItem = CType(sender, MenuItem)
            Dim mIParent As MenuItem = CType(mI.Parent, MenuItem)
            portFormer = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' The parent submenu's position indexes xConnectCols directly, so the submenus must
            ' appear in the same order as the columns.
            hPort = xConnectCols(mIParent.Index)

            Dim chan As Integer = portFormer.ClickedRow - 1
            Dim portChan As PortChannel = portFormer.Port.Channel(chan)

            'If Port mode is CDAX or EthernX and the channel is hairpinned, then clear the channels at the
            '  other side of the connection.
            ClearHairpinnedChannel(portChan, portFormer.Port.PortNumber)


            ' The mode depends on both columns' selected port modes, so it is computed before
            ' either side is assigned.
            hMode = GetHairPinMode(portFormer, hPort)
            ' Both ends are linked to each other. For example, if row 3 (index 2) is sent to
            ' submenu 1, item 4, then the near column's channel 2 points at column 1 channel 4,
            ' and column 1's channel 4 points back at the near port number and channel 2.
            portFormer.AssignChannel(chan, mIParent.Index, mI.Index, hMode)
            hPort.AssignChannel(mI.Index, portFormer.Port.PortNumber, chan, hMode)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".HpCh_Click")
        End Try

    End Sub

    ''' <summary>
    ''' Looks at the port modes for both the near end and the far end and returns the 
    ''' hair pin mode for the connected channels.  If the modes are invalid, returns
    ''' NON_HAIRPIN.  This method should not be called when the far end 
    ''' mode is set to NMS.
    ''' </summary>
    Private Function GetHairPinMode(ByVal xCCNear As valrevexCrossConnect, ByVal xCCFar As valrevexCrossConnect) As HairPinMode
        ' Any exception, or a near-end mode that no case matches, falls through to the final
        ' Return of HairPinMode.None.
        Try
            ' In mixed PDH mode, all three port modes are told apart: Optic with Bulk gives
            ' OpticPdhMixE1, Bulk with T1E1 gives JvtPdhE1, Optic with T1E1 gives JvtOpticMixE1,
            ' and each same-mode pair has its own value. The table is symmetric, so swapping near
            ' and far gives the same result.
            If m_PdhMode = UnitPdhMode.vcMixedPdh Then 'New VC3/VC4 Mixed PDH mode
                Select Case xCCNear.SelectedPortMode
                    Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Optic
                                Return HairPinMode.OpticPdhMixE1
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk
                                Return HairPinMode.PdhToPdh
                            Case valrevexCrossConnect.UnitPortModes.T1E1
                                Return HairPinMode.JvtPdhE1
                            Case Else
                                Return HairPinMode.None
                        End Select
                    Case valrevexCrossConnect.UnitPortModes.Optic
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk
                                Return HairPinMode.OpticPdhMixE1
                            Case valrevexCrossConnect.UnitPortModes.T1E1
                                Return HairPinMode.JvtOpticMixE1
                            Case valrevexCrossConnect.UnitPortModes.Optic
                                Return HairPinMode.PdhPdhOrOpticOpticE1
                            Case Else
                                Return HairPinMode.None
                        End Select
                    Case valrevexCrossConnect.UnitPortModes.T1E1
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Optic
                                Return HairPinMode.JvtOpticMixE1
                            Case valrevexCrossConnect.UnitPortModes.T1E1
                                Return HairPinMode.JvtJvtE1
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk
                                Return HairPinMode.JvtPdhE1
                            Case Else
                                Return HairPinMode.None
                        End Select
                    Case Else
                        Return HairPinMode.None
                End Select
            Else
                ' Outside mixed PDH mode, Bulk and T1E1 are grouped together. Optic with Optic
                ' gives PdhPdhOrOpticOpticE1, one Optic with either of the others gives
                ' OpticPdhMixE1, and any pair of Bulk/T1E1 gives PdhToPdh.
                Select Case xCCNear.SelectedPortMode
                    Case valrevexCrossConnect.UnitPortModes.Optic 'C4
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Optic 'C4
                                Return HairPinMode.PdhPdhOrOpticOpticE1
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.T1E1 'E3 or E1
                                Return HairPinMode.OpticPdhMixE1
                            Case Else
                                Return HairPinMode.None
                        End Select
                    Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk 'E3
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Optic 'C4
                                Return HairPinMode.OpticPdhMixE1
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.T1E1 'E3 or E1
                                Return HairPinMode.PdhToPdh
                            Case Else
                                Return HairPinMode.None
                        End Select
                    Case valrevexCrossConnect.UnitPortModes.T1E1 'E1
                        Select Case xCCFar.SelectedPortMode
                            Case valrevexCrossConnect.UnitPortModes.Optic 'C4
                                Return HairPinMode.OpticPdhMixE1
                            Case valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.Bulk, valrevexCrossConnect.UnitPortModes.T1E1 'E3 or E1
                                Return HairPinMode.PdhToPdh
                            Case Else
                                Return HairPinMode.None
                        End Select
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".GetHairPinMode")
        End Try
        Return HairPinMode.None
    End Function

    ''' <summary>
    ''' Checks the port state and if it's PTM, then clears hairpinned channels on both ends.
    ''' </summary>
    Private Sub CheckPortStatus(ByVal xColumn As valrevexCrossConnect)
        Try
            ' Ports in the None or AllOrderedSlot state are left alone, so a slot-level assignment
            ' is not broken apart here.
            If xColumn.Port.State <> DropPortState.None Then
                If xColumn.Port.State <> DropPortState.AllOrderedSlot Then
                    ' For a whole-port hairpin, channel 0's ToPort identifies the partner column
                    ' for the entire port. If that index is below 0, nothing is cleared.
                    If xColumn.Port.State = DropPortState.AllOrderedPort Then
                        Dim portFormer As PortChannel = xColumn.Port.Channel(0)
                        Dim idx As Integer = (portFormer.ToPort - 1)
                        If idx >= 0 Then
                            ' If the partner is also in whole-port state, it is unassigned as a
                            ' whole. Otherwise each channel of this port has its own far end
                            ' cleared.
                            If xConnectCols(idx).Port.State = DropPortState.AllOrderedPort Then
                                'Clear both ends
                                xConnectCols(idx).UnassignPort()
                            Else
                                For i As Integer = 0 To xColumn.Port.NumberOfChannels - 1
                                    Dim chan As PortChannel = xColumn.Port.Channel(i)
                                    'Clear the "hairpinned" channel on the other side
                                    ClearHairpinnedChannel(chan, xColumn.Port.PortNumber)
                                Next
                            End If
                            Exit Sub
                        End If
                    Else
                        ' Any other port state is handled channel by channel, with the far end
                        ' cleared for every channel of the port.
                        For i As Integer = 0 To xColumn.Port.NumberOfChannels - 1
                            Dim chan As PortChannel = xColumn.Port.Channel(i)
                            'Clear the "hairpinned" channel on the other side
                            ClearHairpinnedChannel(chan, xColumn.Port.PortNumber)
                        Next
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ConnectSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slot1.Click, Slot2.Click, Slot3.Click, Slot4.Click, Slot5.Click, Slot6.Click, Slot7.Click
        Try
            Dim xCC As valrevexCrossConnect
            Dim mI As MenuItem = CType(sender, MenuItem)
            xCC = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)

            ' Any hairpin partners are released before the slot assignment replaces this port's
            ' current links.
            CheckPortStatus(xCC)

            ' The False argument marks a normal slot assignment, as opposed to the bulk assignment
            ' made by BulkSlot_Click.
            xCC.AssignSlot(mI.Index, False)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConnectSlot_Click")
        End Try
    End Sub

    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpS.Click, HpR.Click, HpQ.Click, HpP.Click
        Try
            Dim hPort As valrevexCrossConnect 'Port that the HP port is connected to
            Dim hMode As HairPinMode
            Dim mI As MenuItem = CType(sender, MenuItem)
            Dim xCC As valrevexCrossConnect = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' The clicked item's position (HpS, HpR, HpQ or HpP) indexes xConnectCols directly, so
            ' these items must be in column order.
            hPort = xConnectCols(mI.Index)

            ' This port's existing links are released first. The target port is not checked the
            ' same way here.
            CheckPortStatus(xCC)

            Dim numChans As Integer = 0
            ' If the two ports have different channel counts, both are assigned the T1 row count;
            ' otherwise their shared count is used.
            If xCC.Port.NumberOfChannels <> xConnectCols(mI.Index).Port.NumberOfChannels Then
                numChans = NumOfRowsT1
            Else
                numChans = xCC.Port.NumberOfChannels
            End If

            hMode = GetHairPinMode(xCC, hPort)
            ' Both ports are assigned the same channel count and mode, each pointing at the
            ' other's port.
            xCC.AssignPort(mI.Index, numChans, hMode)
            hPort.AssignPort(xCC.Port.PortNumber, numChans, hMode)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".HpPort_Click")
        End Try


    End Sub

    Private Sub SetToNMS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToNMS.Click
        Try
            'The clickedCC is the port of the ContextMenu that you clicked on.
            Dim clickedCC As valrevexCrossConnect
            Dim chan As Integer
            Dim portChan As PortChannel
            Dim nmsChannelIndex As Integer
            Dim clickedCol As Integer
            Dim mI As MenuItem = CType(sender, MenuItem)
            clickedCC = CType(mI.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' clickedCol is the port number and is compared below with the CrossConnectColumns
            ' values and with ToPort minus one.
            clickedCol = clickedCC.Port.PortNumber
            chan = clickedCC.ClickedRow - 1
            portChan = clickedCC.Port.Channel(chan)
            ' A negative result means the port currently has no NMS channel.
            nmsChannelIndex = clickedCC.Port.GetNmsChannelIndex()

            ' The port's previous NMS channel is released first, so the newly marked channel
            ' replaces it.
            If nmsChannelIndex >= 0 Then clickedCC.UnassignChannel(nmsChannelIndex)

            'If Port mode is CDAX or EthernX and the channel is hairpinned, then clear the channels at the
            '  other side of the connection.
            ClearHairpinnedChannel(portChan, clickedCol)

            ' Assign the channel to NMS Mode
            clickedCC.UnassignChannel(chan)
            ' The channel is cleared and then marked as NMS, so any earlier assignment on it is
            ' dropped first.
            clickedCC.AssignNmsChannel(chan)

            'Add another condition, to set the hairpin channel in c5 card to NMS if
            'c7 is in PTM mode and is hairpinned to c5
            If Me.UsingNewE1Firmware And m_PdhMode = UnitPdhMode.vcMixedPdh And (clickedCol = CrossConnectColumns.C4And1 Or clickedCol = CrossConnectColumns.C5And2) Then
                ' The partner is the other column of the pair: C4And1 maps to C5And2, and C5And2
                ' maps back to C4And1.
                Dim tempCol As Integer = IIf(clickedCol = CrossConnectColumns.C4And1, CrossConnectColumns.C5And2, CrossConnectColumns.C4And1)
                Dim tempPortChan As PortChannel = xConnectCols(tempCol).Port.Channel(chan)
                ' Under hardware protection, the partner channel's far end is cleared and the
                ' partner's existing NMS channel is released, but the partner is not marked as
                ' NMS.
                If m_UnitE1Protection = UnitE1Protection.HARDWARE Then
                    ClearHairpinnedChannel(xConnectCols(tempCol).Port.Channel(chan), tempCol)
                    Dim tempNmsChannelIndex As Integer = xConnectCols(tempCol).Port.GetNmsChannelIndex()
                    If tempNmsChannelIndex >= 0 Then xConnectCols(tempCol).UnassignChannel(tempNmsChannelIndex)
                End If
                'Assing NMS only if the current channel is removed from HP channel and
                'the HP channel is not blank and is not an endPTM channel
                If m_UnitE1Protection = UnitE1Protection.DESYNCHRONOUS Then
                    ' Under desynchronous protection, the partner's far end is cleared only if the
                    ' partner is assigned, is not PTM, and does not already point back at the
                    ' clicked channel. The 1-based check means clickedCol 1 and chan 4 leave a
                    ' partner linked to port 2, channel 5 untouched.
                    If tempPortChan.Assigned And (tempPortChan.Mode <> PortChannelMode.PTM) And ((tempPortChan.ToPort <> (clickedCol + 1)) Or (tempPortChan.ToChan <> (chan + 1))) Then
                        ClearHairpinnedChannel(xConnectCols(tempCol).Port.Channel(chan), tempCol)
                    End If
                    ' The partner row is marked as NMS whether or not its far end was cleared
                    ' above.
                    xConnectCols(tempCol).AssignNmsChannel(chan)
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".HpCh_Click")
        End Try
    End Sub

    Private Sub SetToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToCleared.Click
        Try
            'Can't change this value when the software is in SDH mode
            If m_PdhMode = UnitPdhMode.vcMixedPDH Then Exit Sub

            ' The menu check is flipped first, and its new state is then used as the value applied
            ' to the channels.
            SetToCleared.Checked = Not (SetToCleared.Checked)

            Dim chan As Integer
            Dim xCC As valrevexCrossConnect
            Dim portChan As PortChannel

            xCC = CType(SetToCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            chan = xCC.ClickedRow - 1
            portChan = xCC.Port.Channel(chan)
            'Handle hairpined channel
            If portChan.Mode = PortChannelMode.HairPin Then
                ' Only PdhToPdh hairpins carry the cleared flag to the far channel, so both ends
                ' of such a link keep the same data mode.
                If portChan.HMode = HairPinMode.PdhToPdh Then
                    Dim farPortIndex As Integer = (portChan.ToPort - 1)
                    Dim farChanIndex As Integer = (portChan.ToChan - 1)
                    If farPortIndex >= 0 AndAlso farChanIndex >= 0 Then
                        xConnectCols(farPortIndex).UpdateChanDataMode(farChanIndex, SetToCleared.Checked)
                    End If
                End If
            End If

            xCC.UpdateChanDataMode(chan, SetToCleared.Checked)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetToCleared_Click")

        End Try

    End Sub

    Private Sub SetAllToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAllToCleared.Click
        Try
            'Can't change this value when the software is in SDH mode
            If m_PdhMode = UnitPdhMode.vcMixedPDH Then Exit Sub

            Dim xConnCol As valrevexCrossConnect
            xConnCol = CType(SetAllToCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' True sets every eligible channel of the clicked column to cleared.
            UpdateAllClearedChans(xConnCol, True)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAllToCleared_Click")

        End Try
    End Sub

    Private Sub ResetAllToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetAllCleared.Click
        Try
            'Can't change this value when the software is in SDH mode
            If m_PdhMode = UnitPdhMode.vcMixedPDH Then Exit Sub

            Dim xConnCol As valrevexCrossConnect
            xConnCol = CType(ResetAllCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' False resets every eligible channel of the clicked column.
            UpdateAllClearedChans(xConnCol, False)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ResetAllToCleared_Click")

        End Try
    End Sub

    Private Sub UpdateAllClearedChans(ByVal xConnCol As valrevexCrossConnect, ByVal clear As Boolean)

        Dim chan As Integer
        Dim portChan As PortChannel

        Try
            'Can't change this value when the software is in SDH mode
            If m_PdhMode = UnitPdhMode.vcMixedPDH Then Exit Sub

            For chan = 0 To xConnCol.Port.NumberOfChannels - 1
                portChan = xConnCol.Port.Channel(chan)
                ' Unassigned channels are skipped, so their data mode is left unchanged.
                If portChan.Assigned Then
                    If portChan.Mode = PortChannelMode.HairPin Then
                        If portChan.HMode = HairPinMode.PdhToPdh Then
                            Dim farPortIndex As Integer = (portChan.ToPort - 1)
                            Dim farChanIndex As Integer = (portChan.ToChan - 1)
                            If farPortIndex >= 0 AndAlso farChanIndex >= 0 Then
                                Dim farChan As PortChannel = xConnectCols(farPortIndex).Port.Channel(farChanIndex)
                                ' The far end of a PdhToPdh hairpin is updated only when it is not
                                ' in PRBS and not in PTM mode. This keeps both ends in step
                                ' without overriding test or PTM channels.
                                If farChan.PrbsMode = ChannelPrbsMode.NonPrbs AndAlso farChan.Mode <> PortChannelMode.PTM Then
                                    If clear Then
                                        xConnectCols(farPortIndex).UpdateChanDataMode(farChanIndex, clear)
                                    Else
                                        If xConnectCols(farPortIndex).Port.Channel(farChanIndex).Mode <> PortChannelMode.PTM Then
                                            xConnectCols(farPortIndex).UpdateChanDataMode(farChanIndex, clear)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If

                    ' The same eligibility rule is applied to the near channel itself, after its
                    ' far end has been updated.
                    If portChan.PrbsMode = ChannelPrbsMode.NonPrbs AndAlso portChan.Mode <> PortChannelMode.PTM Then
                        If clear Then
                            xConnCol.UpdateChanDataMode(chan, clear)
                        Else
                            If portChan.Mode <> PortChannelMode.PTM Then
                                xConnCol.UpdateChanDataMode(chan, clear)
                            End If
                        End If
                    End If
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateAllClearedChans")

        End Try
    End Sub

    Private Sub SetToPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToPRBS.Click
        Try
            ' The check is toggled and its new state is written to the single clicked channel.
            ' Unlike the cleared toggle, the far end is not updated.
            SetToPRBS.Checked = Not (SetToPRBS.Checked)
            Dim chan As Integer
            Dim xCC As valrevexCrossConnect
            xCC = CType(SetToPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            chan = xCC.ClickedRow - 1

            xCC.UpdateChanPrbsMode(chan, SetToPRBS.Checked)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetToPRBS_Click")
        End Try
    End Sub
    Private Sub SetAllToPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAllToPRBS.Click
        Try
            Dim xConnCol As valrevexCrossConnect
            xConnCol = CType(SetAllToPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' True turns PRBS on for every non-PTM channel of the clicked column.
            UpdateAllPrbsChans(xConnCol, True)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAllToPRBS_Click")
        End Try
    End Sub
    Private Sub ResetAllPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetAllPRBS.Click
        Try
            Dim xConnCol As valrevexCrossConnect
            xConnCol = CType(ResetAllPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            ' False turns PRBS off for the same set of channels.
            UpdateAllPrbsChans(xConnCol, False)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".ResetAllPRBS_Click")
        End Try
    End Sub


    Private Sub UpdateAllPrbsChans(ByVal xConnCol As valrevexCrossConnect, ByVal setPrbs As Boolean)

        Dim chan As Integer
        Dim portChan As PortChannel
        Try
            For chan = 0 To xConnCol.Port.NumberOfChannels - 1
                portChan = xConnCol.Port.Channel(chan)
                ' PTM channels are skipped. Unlike the cleared update, unassigned channels are
                ' still changed, and hairpin far ends are not updated.
                If portChan.Mode <> PortChannelMode.PTM Then
                    xConnCol.UpdateChanPrbsMode(chan, setPrbs)
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateAllClearedChans")

        End Try
    End Sub

End Class
