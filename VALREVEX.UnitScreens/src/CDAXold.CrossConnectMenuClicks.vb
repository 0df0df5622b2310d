Imports Microsoft.VisualBasic
Imports ValrevexControls
Imports ValrevexControls.valrevexPanel
Imports Defs
Imports valrevexObjects.valrevexPopupItem

Partial Public Class CDAXold
    Inherits UnitBaseControl

    'Implement the Connect item "Connect Ch"
    Private Sub ConnectCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Every handler follows the same steps: find the column the menu opened on, undo any
        ' old link, then assign the new one. Any exception is passed to TransferError under
        ' the handler's label.
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim parentItem As MenuItem = CType(mi.Parent, MenuItem)
            ' The menu's source control sits inside the cross-connect column, so its Parent is
            ' the column that was right-clicked.
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1

            ' ClickedRow is offset by one from the channel index, so row 1 gives channel 0.
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            'NOTE:  No hairpinning has been done on this connection

            xConnectCol.AssignChannel(chanNum, parentItem.Index, mi.Index, HairPinMode.None)

        Catch ex As Exception
            TransferError(ex, Name & ".ConnectCh_Click")
        End Try
    End Sub

    'Implement the Hairpin item "HpCh"
    Private Sub HpCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' A channel hairpin writes both ends. The near channel points at the far port and
        ' channel, and the far channel points back, both with the same hairpin mode.
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim parentItem As MenuItem = CType(mi.Parent, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            ' The submenu's position picks the far column, and the item's position within that
            ' submenu picks the far channel.
            Dim otherXConnCol As valrevexCrossConnectOld = xConnectCols(parentItem.Index)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1

            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            Dim hpMode As HairPinMode = GetHairPinMode(xConnectCol, otherXConnCol)

            ' Run after ClearHairpinnedChannel so the channel's earlier link is undone before
            ' it is overwritten.
            xConnectCol.AssignChannel(chanNum, parentItem.Index, mi.Index, hpMode)
            ' The far end gets the mirror-image assignment: its channel mi.Index points back
            ' at this port and chanNum.
            otherXConnCol.AssignChannel(mi.Index, xConnectCol.Port.PortNumber, chanNum, hpMode)

        Catch ex As Exception
            TransferError(ex, Name & ".HpCh_Click")
        End Try
    End Sub

    'This function corrects a known issue where the channel hairpin type is exclusively set by the card selected mode and a port to port hairpin must be used.
    Private Function GetHairPinMode(ByVal xCCNear As valrevexCrossConnectOld, ByVal xCCFar As valrevexCrossConnectOld) As HairPinMode
        ' The result depends only on the pair of selected unit modes, and the table gives the
        ' same answer in either argument order. Cascade+Cascade gives PortToPort. Cascade with
        ' UniXC or BiXC gives OneWay. UniXC+BiXC gives TwoWay. Any other pair, including two
        ' UniXC or two BiXC, gives Normal.
        Try
            'Set the hairpin mode based on the two connector selected modes.
            Select Case xCCNear.SelectedUnitMode
                Case valrevexCrossConnectOld.UnitJvtModes.Bulk
                    'Regardless of the selected modes we cannot have a channel hairpin 
                    If xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.Bulk Then
                        'If we have 2 cascades we need to port to port hairpin them.
                        Return HairPinMode.PdhToPdh
                    ElseIf xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.ShareDrop Or xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.ShareTie Then
                        Return HairPinMode.JvtPdhMix
                    Else 'If we have an Alarm Monitor (7 chan only) no hairpin.
                        Return HairPinMode.None
                    End If

                Case valrevexCrossConnectOld.UnitJvtModes.ShareDrop ' One Way
                    If xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.Bulk Then
                        Return HairPinMode.JvtPdhMix
                    ElseIf xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.ShareTie Then
                        Return HairPinMode.JvtTieMix
                    Else 'If we have alarm monitors (7 chan only) no hairpin.
                        Return HairPinMode.None
                    End If
                Case valrevexCrossConnectOld.UnitJvtModes.ShareTie ' Two Way
                    If xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.Bulk Then
                        Return HairPinMode.JvtPdhMix
                    ElseIf xCCFar.SelectedUnitMode = valrevexCrossConnectOld.UnitJvtModes.ShareDrop Then
                        Return HairPinMode.JvtTieMix
                    Else
                        Return HairPinMode.None
                    End If

                Case Else
                    Return HairPinMode.None
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".GetHairPinMode")
        End Try

        ' Reached only when an exception was raised and reported above.
        Return HairPinMode.None

    End Function

    ''' <summary>
    ''' Releases whatever the column is linked to, so that a slot or port assignment can follow.
    ''' Any exception here is caught and not reported, and the caller assigns regardless.
    ''' </summary>
    Private Sub CheckPortStatus(ByVal xColumn As valrevexCrossConnectOld)
        Try
            '  In order ot make sure that the port can be assigned 
            '    we need to free all of the channels if the connection is a hairpin (is it?)
            '     1. Is port assigned or non assigned based on the link type (if assigned go to all links and clear channels)
            '     2. Go to all the links and clear all of the channel that have links.
            If xColumn.Port.State = DropPortState.Disabled Or xColumn.Port.State = DropPortState.None Then
                'Do Nothing
            ElseIf xColumn.Port.State = DropPortState.Assigned Then
                'First get the first channel.
                Dim assignedChannl As PortChannel
                ' For an assigned port, the partner port is read from channel 0 alone.
                assignedChannl = xColumn.Port.Channel(0)
                ' ToPort is 1-based and 0 means no partner. ToPort 3 gives column 2, and
                ' ToPort 0 gives -1, which skips all of this so nothing is cleared.
                Dim newPortNum As Integer = assignedChannl.ToPort - 1
                Dim oldPort As PortChannel
                Dim i As Integer
                If newPortNum >= 0 Then
                    'If the other port is already assigned then unassign it.
                    If xConnectCols(newPortNum).Port.State = DropPortState.Assigned Then
                        ' Unassigning the partner port ends the check here, and this column's
                        ' channels are left untouched.
                        xConnectCols(newPortNum).UnassignPort()
                        'If we need to delete the other port we do and we are done.
                    Else
                        'Clear the channels if we know it is an up drop
                        For i = 0 To xColumn.Port.NumberOfChannels - 1
                            ' Without an assigned partner, each channel's own hairpin is
                            ' undone one by one.
                            oldPort = xColumn.Port.Channel(i)
                            ClearHairpinnedChannel(oldPort, xColumn.Port.PortNumber)
                        Next i
                    End If
                    Exit Sub
                End If
            Else
                ' Any state other than Nonequipped, Equipped or Assigned clears the hairpins
                ' on every channel.
                Dim i As Integer
                Dim oldPort As PortChannel
                For i = 0 To xColumn.Port.NumberOfChannels - 1
                    oldPort = xColumn.Port.Channel(i)
                    ClearHairpinnedChannel(oldPort, xColumn.Port.PortNumber)
                Next i
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ConnectSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Slot1.Click, Slot2.Click, Slot3.Click, Slot4.Click, Slot5.Click, Slot6.Click, Slot7.Click
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xColumn As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            ' Existing links are released before the slot is assigned.
            CheckPortStatus(xColumn)
            xColumn.AssignSlot(mi.Index, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ConnectSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' A port-to-port hairpin assigns whole ports to each other. The menu item's index is the
    ''' far column.
    ''' </summary>
    Private Sub HpPort_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpS.Click, HpR.Click, HpQ.Click, HpP.Click
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            Dim xConnNewCol As valrevexCrossConnectOld = xConnectCols(mi.Index)
            Dim hpMode As HairPinMode
            Dim numOfChans As Integer
            ' The near port is released before the hairpin mode is taken from the two columns.
            CheckPortStatus(xConnCol)
            'Set the hairpin mode based on the two connector selected modes.
            hpMode = GetHairPinMode(xConnCol, xConnNewCol)

            'We have two cases for the number of channels 1 used by all the ports equipped as 14 chans and a or ptm equipped as 5 chans.
            numOfChans = 0

            'If the from is single card then use the number of channels it's connected to.
            If xConnCol.Port.NumberOfChannels <> xConnectCols(mi.Index).Port.NumberOfChannels Then
                'If the from column is a monitor it's always equipped as 5, if connected a to a 14 the number always reports as 14 no matter if it's assigned to a channel.
                numOfChans = NumOfRowsT1
            Else
                'If we are running a single card in the second column
                'use the number of channels assigned to this port
                numOfChans = xConnCol.Port.NumberOfChannels
            End If

            ' When the two ports report different channel counts, both sides use NumOfRowsT1.
            ' When the counts match, they use the shared count. For example, 14 against 5 uses
            ' NumOfRowsT1, and 14 against 14 uses 14. Both calls pass the same count and mode,
            ' so the two ends agree.
            xConnCol.AssignPort(mi.Index, numOfChans, hpMode)
            xConnNewCol.AssignPort(xConnCol.Port.PortNumber, numOfChans, hpMode)
        Catch ex As Exception
            TransferError(ex, Name & ".HpPort_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Routes one channel to network management after undoing any hairpin on it. No far column
    ''' is touched.
    ''' </summary>
    Private Sub SetToNMS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToNMS.Click
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1

            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            'NOTE:  No hairpinning has been done on this connection
            xConnectCol.AssignNmsChannel(chanNum)
        Catch ex As Exception
            TransferError(ex, Name & ".HpCh_Click")
        End Try
    End Sub

    Private Sub SetToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToCleared.Click
        Try

            ' Checked is flipped first, and the new state is what gets applied. The menu item
            ' is shared by all columns, so its tick mark reflects the last toggle, not the
            ' clicked channel.
            SetToCleared.Checked = Not SetToCleared.Checked
            Dim xConnectCol As valrevexCrossConnectOld = CType(SetToCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)
            If portChan.Mode = PortChannelMode.JifPort Then
                ' The clear-channel setting is copied to the far end only for an assigned
                ' channel in a PortToPort hairpin. Other hairpin modes change only this
                ' channel.
                If portChan.HMode = HairPinMode.PdhToPdh Then
                    Dim otherportnum As Integer = portChan.ToPort - 1
                    Dim otherchanNum As Integer = portChan.ToChan - 1
                    ' ToPort and ToChan are 1-based, and 0 means no far end, so both must give
                    ' indexes of 0 or more.
                    If (otherportnum >= 0 AndAlso otherchanNum >= 0) Then
                        xConnectCols(otherportnum).UpdateChanDataMode(otherchanNum, SetToCleared.Checked)
                    End If
                End If
            End If
            xConnectCol.UpdateChanDataMode(chanNum, SetToCleared.Checked)

        Catch ex As Exception
            TransferError(ex, Name & ".SetToCleared_Click")
        End Try
    End Sub

    Private Sub SetAllToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAllToCleared.Click
        Try
            Dim xConnCol As valrevexCrossConnectOld
            xConnCol = CType(SetAllToCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            UpdateAllClearedChans(xConnCol, True)
        Catch ex As Exception
            TransferError(ex, Name & ".SetAllToCleared_Click")
        End Try
    End Sub

    Private Sub ResetAllToCleared_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetAllCleared.Click
        Try
            Dim xConnCol As valrevexCrossConnectOld
            xConnCol = CType(ResetAllCleared.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            UpdateAllClearedChans(xConnCol, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ResetAllToCleared_Click")
        End Try
    End Sub

    ''' <summary>
    ''' True sets every eligible channel to clear-channel data mode, and False resets them.
    ''' Unassigned channels are skipped.
    ''' </summary>
    Private Sub UpdateAllClearedChans(ByVal xConnCol As valrevexCrossConnectOld, ByVal clear As Boolean)
        Try
            Dim i As Integer
            Dim portChan As PortChannel
            For i = 0 To xConnCol.Port.NumberOfChannels - 1
                portChan = xConnCol.Port.Channel(i)
                If portChan.Assigned Then
                    If portChan.Mode = PortChannelMode.JifPort Then
                        ' The far end of a PortToPort hairpin is updated too, using the same
                        ' tests as the near channel below.
                        If portChan.HMode = HairPinMode.PdhToPdh Then
                            Dim otherportnum As Integer = portChan.ToPort - 1
                            Dim otherchanNum As Integer = portChan.ToChan - 1
                            Dim otherportChan As PortChannel
                            If (otherportnum >= 0 AndAlso otherchanNum >= 0) Then
                                otherportChan = xConnectCols(otherportnum).Port.Channel(otherchanNum)
                                If otherportChan.PrbsMode = ChannelPrbsMode.NonPrbs Then
                                    If otherportChan.Mode <> PortChannelMode.NMS Then
                                        If clear = True Then
                                            xConnectCols(otherportnum).UpdateChanDataMode(otherchanNum, clear)
                                        ElseIf xConnectCols(otherportnum).Port.Channel(otherchanNum).PrbsMode <> ChannelPrbsMode.Prbs Then 'Only clear up non-PRBS channels
                                            xConnectCols(otherportnum).UpdateChanDataMode(otherchanNum, clear)
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                    ' Channels whose PrbsMode is not Normal, or that are Monitored, are never
                    ' changed. When resetting, PrbsActive channels are also left as they are.
                    If portChan.PrbsMode = ChannelPrbsMode.NonPrbs Then
                        If portChan.Mode <> PortChannelMode.NMS Then
                            If clear = True Then
                                xConnCol.UpdateChanDataMode(i, clear)
                            ElseIf portChan.PrbsMode <> ChannelPrbsMode.Prbs Then 'Only clear up non-PRBS channels
                                xConnCol.UpdateChanDataMode(i, clear)
                            End If
                        End If
                    End If
                End If
            Next i
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateAllClearedChans")
        End Try
    End Sub

    ''' <summary>
    ''' Toggles PRBS on the clicked channel only. Checked is flipped before use, as with
    ''' SetToCleared. No far end is updated.
    ''' </summary>
    Private Sub SetToPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetToPRBS.Click
        Try
            SetToPRBS.Checked = Not SetToPRBS.Checked
            Dim xConnectCol As valrevexCrossConnectOld = CType(SetToPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            xConnectCol.UpdateChanPrbsMode(chanNum, SetToPRBS.Checked)
        Catch ex As Exception
            TransferError(ex, Name & ".SetToPRBS_Click")
        End Try
    End Sub

    Private Sub SetAllToPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SetAllToPRBS.Click
        Try
            Dim xConnCol As valrevexCrossConnectOld
            xConnCol = CType(SetAllToPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            UpdateAllPrbsChans(xConnCol, True)
        Catch ex As Exception
            TransferError(ex, Name & ".SetAllToPRBS_Click")
        End Try
    End Sub

    Private Sub ResetAllPRBS_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ResetAllPRBS.Click
        Try
            Dim xConnCol As valrevexCrossConnectOld
            xConnCol = CType(ResetAllPRBS.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)
            UpdateAllPrbsChans(xConnCol, False)
        Catch ex As Exception
            TransferError(ex, Name & ".ResetAllPRBS_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Monitored channels are skipped. Every other channel gets the requested PRBS state,
    ''' whether assigned or not.
    ''' </summary>
    Private Sub UpdateAllPrbsChans(ByVal xConnCol As valrevexCrossConnectOld, ByVal setPrbs As Boolean)
        Try
            Dim i As Integer
            Dim portChan As PortChannel
            For i = 0 To xConnCol.Port.NumberOfChannels - 1
                portChan = xConnCol.Port.Channel(i)
                If portChan.Mode <> PortChannelMode.NMS Then
                    xConnCol.UpdateChanPrbsMode(i, setPrbs)
                End If
            Next i
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateAllClearedChans")
        End Try
    End Sub

    ''' <summary>
    ''' Site channel A links three columns. The clicked channel goes to port 3 at channel
    ''' mi.Index. Column 2 channel mi.Index goes to port 0 at chanNum. Column 3 channel mi.Index
    ''' goes to port 2 at channel mi.Index.
    ''' </summary>
    Private Sub PtmSiteChACh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1

            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            'NOTE:  No 1 way hairpinning has been done on this connection

            xConnectCol.AssignPtmChannel(chanNum, 3, mi.Index, GetHairPinMode(xConnectCols(0), xConnectCols(3)), 0, False)
            ' Each leg gets its own hairpin mode from a fixed pair of columns, so the legs can
            ' differ.
            xConnectCols(2).AssignPtmChannel(mi.Index, 0, chanNum, GetHairPinMode(xConnectCols(2), xConnectCols(0)), 0, False)
            xConnectCols(3).AssignPtmChannel(mi.Index, 2, mi.Index, GetHairPinMode(xConnectCols(2), xConnectCols(3)), 0, False)

        Catch ex As Exception
            TransferError(ex, Name & ".PtmSiteChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Site channel B links the same three columns in the other direction. The clicked channel
    ''' goes to port 2. Column 2 goes to port 3. Column 3 goes back to port 0 at chanNum. The
    ''' fifth argument is 1 on every leg, where the A variant uses 0.
    ''' </summary>
    Private Sub PtmSiteChBCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1

            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            'NOTE:  No hairpinning has been done on this connection

            xConnectCol.AssignPtmChannel(chanNum, 2, mi.Index, GetHairPinMode(xConnectCols(0), xConnectCols(2)), 1, False)
            xConnectCols(2).AssignPtmChannel(mi.Index, 3, mi.Index, GetHairPinMode(xConnectCols(2), xConnectCols(3)), 1, False)
            xConnectCols(3).AssignPtmChannel(mi.Index, 0, chanNum, GetHairPinMode(xConnectCols(3), xConnectCols(0)), 1, False)

        Catch ex As Exception
            TransferError(ex, Name & ".")
        End Try
    End Sub

    ''' <summary>
    ''' Port Q links the clicked channel with column 2 in both directions using one shared
    ''' hairpin mode. The last argument is True here, where the site handlers pass False.
    ''' </summary>
    Private Sub PortQChACh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            Dim otherxConnectCol As valrevexCrossConnectOld = xConnectCols(2)
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            Dim hpMode As HairPinMode = GetHairPinMode(xConnectCol, otherxConnectCol)

            xConnectCol.AssignPtmChannel(chanNum, 2, mi.Index, hpMode, 0, True)
            ' The reverse leg always points at port 0, whatever column was clicked.
            otherxConnectCol.AssignPtmChannel(mi.Index, 0, chanNum, hpMode, 0, True)

        Catch ex As Exception
            TransferError(ex, Name & ".PortQChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same as the Q/A handler, with 1 as the fifth argument on both legs.
    ''' </summary>
    Private Sub PortQChBCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            Dim otherxConnectCol As valrevexCrossConnectOld = xConnectCols(2)
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            Dim hpMode As HairPinMode = GetHairPinMode(xConnectCol, otherxConnectCol)

            xConnectCol.AssignPtmChannel(chanNum, 2, mi.Index, hpMode, 1, True)
            otherxConnectCol.AssignPtmChannel(mi.Index, 0, chanNum, hpMode, 1, True)

        Catch ex As Exception
            TransferError(ex, Name & ".PortQChBCh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Port P uses column 3 where port Q uses column 2. Otherwise it matches the Q/A handler.
    ''' </summary>
    Private Sub PortPChACh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            Dim otherxConnectCol As valrevexCrossConnectOld = xConnectCols(3)
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            Dim hpMode As HairPinMode = GetHairPinMode(xConnectCol, otherxConnectCol)

            xConnectCol.AssignPtmChannel(chanNum, 3, mi.Index, hpMode, 0, True)
            otherxConnectCol.AssignPtmChannel(mi.Index, 0, chanNum, hpMode, 0, True)

        Catch ex As Exception
            TransferError(ex, Name & ".PortPChACh_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Same as the P/A handler, with 1 as the fifth argument on both legs.
    ''' </summary>
    Private Sub PortPChBCh_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim mi As MenuItem = CType(sender, MenuItem)
            Dim xConnectCol As valrevexCrossConnectOld = CType(mi.GetContextMenu.SourceControl.Parent, valrevexCrossConnectOld)

            'Get the channel referred to by the selected menu.
            Dim chanNum As Integer = xConnectCol.ClickedRow - 1
            Dim otherxConnectCol As valrevexCrossConnectOld = xConnectCols(3)
            Dim portChan As PortChannel = xConnectCol.Port.Channel(chanNum)

            'If this channel has been hairpinned then undo it's hairpin.
            ClearHairpinnedChannel(portChan, xConnectCol.Port.PortNumber)
            'Reassign this channel to the appropriate channel.  
            Dim hpMode As HairPinMode = GetHairPinMode(xConnectCol, otherxConnectCol)

            xConnectCol.AssignPtmChannel(chanNum, 3, mi.Index, hpMode, 1, True)
            otherxConnectCol.AssignPtmChannel(mi.Index, 0, chanNum, hpMode, 1, True)

        Catch ex As Exception
            TransferError(ex, Name & ".PortPChBCh_Click")
        End Try
    End Sub

End Class
