' Keeps the CDAX control's DS0 port and VT slot radio buttons in step with m_AssignedPorts,
' m_AssignedSlots and m_AssignedVts, and builds the cross-connect context menus shown on its port
' columns. When a checked button becomes unusable, the refresh methods uncheck it and fall back to
' the first enabled one. The checked index they record in m_DS0PortCheckedIndex or
' m_VTSlotCheckedIndex then picks the selected collection or the JVT alert group. Each menu popup
' sets item text and Enabled from the xConnectCols columns: their port modes, port states, channel
' assignments and slot usage. Submenus are cloned once on first popup, and column index i is
' labelled with the letter Chr(83 - i), so 0 to 3 read S, R, Q, P. Exceptions go to TransferError,
' tagged with the method name.
Imports ValrevexControls
Imports ValrevexControls.ValrevexCollapsiblePanel

Partial Public Class CDAX
    Inherits UnitBaseControl

#Region " Private Methods "

    ''' <summary>
    ''' Enables each DS0 port button from m_AssignedPorts at the same index, so the two arrays must
    ''' be at least equally long. It records which enabled button is checked; if several are, the
    ''' last one wins.
    ''' </summary>
    Private Sub RefreshDS0RadioButtons()
        Try
            Dim NoneChecked As Boolean = True
            Dim rb As RadioButton
            For i As Integer = 0 To DS0PortRadioButtons.GetUpperBound(0)
                rb = DS0PortRadioButtons(i)
                rb.Enabled = m_AssignedPorts(i)
                If rb.Checked Then
                    If rb.Enabled Then
                        NoneChecked = False
                        m_DS0PortCheckedIndex = i
                    Else ' Not rb.Enabled
                        ' A checked but disabled button is cleared here so that the fallback below
                        ' can choose an enabled one instead.
                        rb.Checked = False
                    End If
                End If
            Next i
            ' A button checked by this fallback sets m_DS0PortCheckedIndex through
            ' Jvt_CheckedChanged, so the collection choice below follows it.
            If NoneChecked Then
                ' The index is reset before the fallback. If no button is enabled it stays -1, and
                ' the collection then falls back to index 2.
                m_DS0PortCheckedIndex = -1
                For Each rb In DS0PortRadioButtons
                    If rb.Enabled Then
                        rb.Checked = True
                        Exit For
                    End If
                Next
            End If
            ' Set Selected Collection based on DS0 port selection
            If MainTabControl.SelectedIndex = 2 Then
                If m_DS0PortCheckedIndex < 0 Then
                    Me.SelectedCollectionIndex = 2
                Else
                    ' Per-port collections are numbered after the tab collections. For example,
                    ' with 9 tabs and the second port (index 1) checked, this selects collection
                    ' 10.
                    Me.SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshDS0RadioButtons")
        End Try
    End Sub

    ''' <summary>
    ''' Builds the label "Slot n (" plus CurrentVtOrTuLabel plus ")". The VT count is appended
    ''' before the closing bracket only when the button is enabled and more than 0 VTs are assigned.
    ''' For example, Index 2 with 5 assigned gives "Slot 3 (" plus the label, then "5)".
    ''' </summary>
    Private Sub UpdateVTSlotsView(ByVal Index As Integer)
        Try
            If VTSlotRadioButtons(Index).Enabled AndAlso m_AssignedVts(Index) > 0 Then
                VTSlotRadioButtons(Index).Text = _
                    "Slot " & (Index + 1).ToString & _
                    " (" & CurrentVtOrTuLabel & m_AssignedVts(Index).ToString & ")"
            Else
                VTSlotRadioButtons(Index).Text = _
                    "Slot " & (Index + 1).ToString & _
                    " (" & CurrentVtOrTuLabel & ")"
            End If
        Catch
        End Try
    End Sub
#End Region

#Region " VT Slot Radio Button Handlers - Jvt Tab "

    ''' <summary>
    ''' The seven slot handlers pass group indexes 6 to 12, so slot n maps to group n + 5 and to
    ''' checked index n - 1.
    ''' </summary>
    Private Sub JvtSlot1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot1.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot1, 6)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot1_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot2_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot2.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot2, 7)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot2_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot3.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot3, 8)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot3_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot4_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot4.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot4, 9)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot4_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot5_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot5.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot5, 10)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot5_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot6_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot6.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot6, 11)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot6_CheckedChanged")
        End Try
    End Sub

    Private Sub JvtSlot7_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles JvtSlot7.CheckedChanged
        Try
            RefreshJvtDataTable(JvtSlot7, 12)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".JvtSlot7_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' This runs on both checking and unchecking. An unchecked button only resets
    ''' m_VTSlotCheckedIndex to -1. It has no Try of its own, so exceptions surface in the calling
    ''' handler's Try block.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
        m_VTSlotCheckedIndex = -1
        If rb.Checked Then
            ' Subtracting 6 turns group index 6..12 back into the 0-based slot index 0..6.
            m_VTSlotCheckedIndex = grpIndex - 6
            ' The table and the alert arrays are retargeted only while tab 7 is showing. On other
            ' tabs only the checked index is updated.
            If MainTabControl.SelectedIndex = 7 Then
                jvtDataTable.valrevexGrpIndex = grpIndex
                ' Both alert arrays are assumed to hold exactly 7 entries, one per slot.
                For i As Integer = 0 To 6
                    VtAlertsArray(i).SetGroupIndex(grpIndex)
                    SlotAlertsArray(i).SetGroupIndex(grpIndex)
                Next i
                ResetCollection(7, True) ' Set Selected Collection to Jvt Alerts
            End If
        End If
    End Sub

    ''' <summary>
    ''' A slot button is usable only when m_AssignedSlots allows it and its assigned VT byte is
    ''' &amp;HFF or 1 to 28. For example, 0 and 29 disable the button, while 28 and 255 enable it.
    ''' The chosen index then decides whether the data table or the "no assigned" label is shown.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
        Try
            Dim NoneChecked As Boolean = True
            Dim rb As RadioButton
            Dim tInt As Boolean
            Dim tByte As Byte
            For nCnt As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                rb = VTSlotRadioButtons(nCnt)
                tByte = m_AssignedVts(nCnt)
                rb.Enabled = m_AssignedSlots(nCnt) AndAlso _
                  ((tByte = &HFF) OrElse (tByte > 0 AndAlso tByte < 29))
                If rb.Checked Then
                    If rb.Enabled Then
                        NoneChecked = False
                        m_VTSlotCheckedIndex = nCnt
                    Else ' Not rb.Enabled
                        If rb.Checked Then
                            ' Unchecking raises that slot's CheckedChanged handler, which also
                            ' resets the checked index. The explicit -1 on the next line keeps the
                            ' state right even without that handler.
                            rb.Checked = False
                            m_VTSlotCheckedIndex = -1
                        End If
                    End If
                End If
            Next nCnt
            If NoneChecked Then
                m_VTSlotCheckedIndex = -1
                ' Falls back to the first enabled slot. The index is set here directly rather than
                ' left to the CheckedChanged handler.
                For nCnt As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
                    rb = VTSlotRadioButtons(nCnt)
                    If rb.Enabled Then
                        rb.Checked = True
                        m_VTSlotCheckedIndex = nCnt
                        Exit For
                    End If
                Next nCnt
            End If
            tInt = m_VTSlotCheckedIndex >= 0
            ' The table and legend are shown only when some slot is checked, and lblNoAssigned
            ' shows in the opposite case.
            jvtDataTable.Visible = tInt
            pnlLegend.Visible = tInt
            lblNoAssigned.Visible = Not tInt
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
        End Try
    End Sub
#End Region

#Region " Event Handlers "

    Private Sub cmSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlot.Popup
        Try
            SetAvailableSlots(cmSlot)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".cmSlot_Popup")
        End Try
    End Sub

    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
        Try
            ' The menu's source control sits inside a valrevexCrossConnect column. That column
            ' supplies the port, its array index (which gives the letter) and the clicked row.
            With CType(cmPort.SourceControl.Parent, valrevexCrossConnect)
                Dim PortLabel As String = "Port " & Chr(83 - .valrevexDpArrayIndex)
                ' ClickedRow is 1-based: it is shown as is in the label and minus 1 when indexing
                ' Channel.
                Dim ChannelLabel As String = "Ch " & .ClickedRow.ToString
                Dim Channel As PortChannel = .Port.Channel(.ClickedRow - 1)
                ' Any port state other than None disables the whole-port Connect and Hairpin items
                ' below. Channel-level items stay enabled.
                Dim SrcPortIsTransparentPort As Boolean = (.Port.State <> DropPortState.None)

                ClearCh.Text = "Clear " & PortLabel & ", " & ChannelLabel
                ClearCh.Enabled = True

                ConnectCh.Text = "Connect " & PortLabel & ", " & ChannelLabel & " to"
                ConnectCh.Enabled = True

                HpCh.Text = "Hairpin " & PortLabel & ", " & ChannelLabel & " to"
                HpCh.Enabled = True

                ClearPort.Text = "Clear " & PortLabel
                ClearPort.Enabled = True

                ConnectPort.Text = "Connect " & PortLabel & " to"
                ConnectPort.Enabled = Not SrcPortIsTransparentPort

                HpPort.Text = "Hairpin " & PortLabel & " to"
                HpPort.Enabled = Not SrcPortIsTransparentPort

                SetToNMS.Text = "Set " & PortLabel & ", " & ChannelLabel & " to NMS"
                SetToNMS.Enabled = .PdhModeAny

                ' Chr(171) and Chr(187) are the « and » guillemets that surround the word Clear.
                SetToCleared.Text = _
                    "Set " & PortLabel & ", " & ChannelLabel & " as " & _
                    Chr(171) & "Clear" & Chr(187) & " Channel"
                ' The channel must be assigned, in JifPort mode and not PRBS, and the unit must be
                ' in a PDH mode. The check mark separately reflects whether the channel's data
                ' mode is already Clear.
                SetToCleared.Enabled = _
                    (.PdhModeAny And Channel.Assigned And _
                    (Channel.Mode = PortChannelMode.JifPort _
                    Or Channel.Mode = PortChannelMode.JifPort) _
                    And Channel.PrbsMode = ChannelPrbsMode.NonPrbs)
                SetToCleared.Checked = (Channel.DMode = ChannelDataMode.Clear)

                SetAllToCleared.Text = _
                    "Set " & PortLabel & " Channels as " & _
                    Chr(171) & "Clear" & Chr(187)
                ' This item is offered only while some channels are still not cleared.
                ' ResetAllCleared is offered only while at least one channel is cleared.
                SetAllToCleared.Enabled = _
                    (.PdhModeAny And _
                    (.Port.NumberOfChannels <> .Port.ClearedChanCount))

                ResetAllCleared.Text = _
                    "Reset " & PortLabel & " Channels from " & _
                    Chr(171) & "Clear" & Chr(187)
                ResetAllCleared.Enabled = _
                    (.PdhModeAny And .Port.ClearedChanCount > 0)

                SetToPRBS.Text = "Set " & PortLabel & ", " & ChannelLabel & " as PRBS Channel"
                SetToPRBS.Enabled = (.PdhModeAny And _
                    Channel.Mode <> PortChannelMode.JifPort)
                SetToPRBS.Checked = (Channel.PrbsMode = ChannelPrbsMode.Prbs)

                SetAllToPRBS.Text = "Set " & PortLabel & " Channels as PRBS Channels"
                SetAllToPRBS.Enabled = .PdhModeAny

                ResetAllPRBS.Text = "Reset " & PortLabel & " Channels from PRBS Channels"
                ResetAllPRBS.Enabled = .PdhModeAny

                ClearTable.Enabled = True

                ' The PTM hairpin items are shown only for port number 0. Their targets are fixed
                ' to columns 2 (Q) and 3 (P).
                If .Port.PortNumber = 0 Then
                    HpPtmChA.Visible = True
                    HpPtmChB.Visible = True

                    ' An end-PTM target needs its column in T1E1 mode and its port state either
                    ' None or AllOrderedPort.
                    EndPtmPortQChA.Enabled = _
                        (xConnectCols(2).SelectedPortMode = valrevexCrossConnect.UnitPortModes.T1E1 Or _
                         xConnectCols(2).SelectedPortMode = valrevexCrossConnect.UnitPortModes.T1E1) And _
                        (xConnectCols(2).Port.State = DropPortState.None Or _
                         xConnectCols(2).Port.State = DropPortState.AllOrderedPort)
                    EndPtmPortPChA.Enabled = _
                        (xConnectCols(3).SelectedPortMode = valrevexCrossConnect.UnitPortModes.T1E1 Or _
                         xConnectCols(3).SelectedPortMode = valrevexCrossConnect.UnitPortModes.T1E1) And _
                        (xConnectCols(3).Port.State = DropPortState.None Or _
                         xConnectCols(3).Port.State = DropPortState.AllOrderedPort)
                    EndPtmPortQChB.Enabled = EndPtmPortQChA.Enabled
                    EndPtmPortPChB.Enabled = EndPtmPortPChA.Enabled

                    ' The site option needs both Q and P to be usable, and channel B mirrors
                    ' channel A throughout.
                    PtmSiteChA.Enabled = EndPtmPortQChA.Enabled And EndPtmPortPChA.Enabled
                    PtmSiteChB.Enabled = PtmSiteChA.Enabled


                    ' Hairpinning to PTM additionally requires this source column to be in
                    ' ShareDrop mode and at least one PTM target to be available.
                    HpPtmChA.Enabled = _
                        (.SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareDrop And _
                        (EndPtmPortQChA.Enabled Or EndPtmPortPChA.Enabled Or PtmSiteChA.Enabled))
                    HpPtmChB.Enabled = HpPtmChA.Enabled
                Else
                    HpPtmChA.Visible = False
                    HpPtmChB.Visible = False
                End If
            End With
        Catch ex As Exception
            TransferError(ex, Me.Name & ".cmPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when every channel is assigned and none is in Data mode. A port with no
    ''' channels also gives True, and any exception gives False.
    ''' </summary>
    Private Function CheckPortDataMode( _
      ByVal port As DropPort) As Boolean
        Try
            Dim pc As PortChannel
            For ch As Integer = 0 To port.NumberOfChannels - 1
                pc = port.Channel(ch)
                If pc.DMode = ChannelDataMode.Data OrElse _
                  Not pc.Assigned Then Return False
            Next
        Catch
            Return False
        End Try
        Return True
    End Function
    ''' <summary>
    ''' On first popup, while only one slot item exists, it wires ConnectCh_Click to that item's
    ''' entries and appends six clones of vc1. That makes seven slot items. Later popups skip this
    ''' setup because Count is then above 1.
    ''' </summary>
    Private Sub ConnectCh_Popup(ByVal sender As Object, _
      ByVal e As System.EventArgs) Handles ConnectCh.Popup
        Try
            Dim i As Integer
            Dim MenuItem As MenuItem
            If ConnectCh.MenuItems.Count <= 1 Then
                For Each MenuItem In ConnectCh.MenuItems(0).MenuItems
                    AddHandler MenuItem.Click, AddressOf ConnectCh_Click
                Next
                For i = 0 To 6
                    If i > 0 Then
                        ConnectCh.MenuItems.Add(vc1.CloneMenu)
                    End If
                Next
            End If

            ' SetAvailableSlots decides Enabled first, and the labels below are then rewritten
            ' from that result. A slot it disabled therefore shows the label with no VT count.
            SetAvailableSlots(ConnectCh)
            For i = 0 To 6
                ConnectCh.MenuItems(i).Text = "Slot " & (i + 1).ToString
                If ConnectCh.MenuItems(i).Enabled AndAlso m_AssignedVts(i) > 0 Then
                    With ConnectCh.MenuItems(i)
                        .Text = .Text & " (" & CurrentVtOrTuLabel & m_AssignedVts(i).ToString & ")"
                    End With
                Else
                    With ConnectCh.MenuItems(i)
                        .Text = .Text & " (" & CurrentVtOrTuLabel & ")"
                    End With
                End If
            Next i
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConnectCh_Popup")
        End Try
    End Sub

    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
        Try
            SetAvailableSlots(ConnectPort)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ConnectPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' The one-time setup appends three clones of hp1 labelled Port-R, Port-Q and Port-P (83 - i
    ''' for i = 1 to 3). That keeps menu item index equal to column index, which SetAvailablePorts
    ''' relies on.
    ''' </summary>
    Private Sub HpCh_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpCh.Popup
        Try
            Dim Index As Integer
            Dim MenuItem As MenuItem
            If HpCh.MenuItems.Count <= 1 Then
                For Each MenuItem In HpCh.MenuItems(0).MenuItems
                    AddHandler MenuItem.Click, AddressOf HpCh_Click
                Next
                For i As Integer = 1 To 3
                    Index = HpCh.MenuItems.Add(hp1.CloneMenu)
                    HpCh.MenuItems(Index).Text = "Port-" & Chr(83 - i)
                Next
            End If

            SetAvailablePorts(HpCh, True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".HpCh_Popup")
        End Try
    End Sub

    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
        Try
            SetAvailablePorts(HpPort, False)

        Catch ex As Exception
            TransferError(ex, Me.Name & ".HpPort_Popup")
        End Try
    End Sub

    ''' <summary>
    ''' The menu must have one item per xConnectCols column, since column index is used as item
    ''' index. With CheckChannels false, whole ports are judged; with it true, each target channel
    ''' is judged.
    ''' </summary>
    Private Sub SetAvailablePorts( _
      ByVal menu As MenuItem, _
      ByVal CheckChannels As Boolean)
        Try
            Dim uniDirPortAsSource As Boolean
            Dim SourcePort As valrevexCrossConnect = _
              CType(menu.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
            Dim ch, ItemNum As Integer
            ' The source column, unconfigured (None) or BITS columns, and any pair with no hairpin
            ' mode are always disabled. Only the remaining columns are tested further.
            For Column As Integer = 0 To xConnectCols.Length - 1
                If SourcePort.valrevexDpArrayIndex = Column Then
                    menu.MenuItems(Column).Enabled = False
                ElseIf xConnectCols(Column).SelectedPortMode = valrevexCrossConnect.UnitPortModes.None Then
                    menu.MenuItems(Column).Enabled = False
                ElseIf xConnectCols(Column).SelectedPortMode = valrevexCrossConnect.UnitPortModes.BITS Then
                    menu.MenuItems(Column).Enabled = False
                ElseIf GetHairPinMode(SourcePort, xConnectCols(Column)) = _
                  HairPinMode.None Then
                    menu.MenuItems(Column).Enabled = False
                ElseIf Not CheckChannels Then
                    ' A whole-port hairpin needs the target port to be completely free, meaning
                    ' its state is None.
                    menu.MenuItems(Column).Enabled = _
                      (xConnectCols(Column).Port.State = DropPortState.None)
                Else
                    With xConnectCols(Column)
                        menu.MenuItems(Column).Enabled = _
                          (.Port.State <> DropPortState.Disabled)
                        If menu.MenuItems(Column).Enabled Then
                            For ch = 0 To menu.MenuItems(Column).MenuItems.Count - 1
                                ' Each channel entry is enabled only while the matching target
                                ' channel is unassigned.
                                menu.MenuItems(Column).MenuItems(ch).Enabled = _
                                  Not .Port.Channel(ch).Assigned
                            Next
                            ' If the submenu has more entries than the port has channels, entries
                            ' from NumOfRowsT1 onward are hidden.
                            uniDirPortAsSource = _
                              menu.MenuItems(Column).MenuItems.Count <= .Port.NumberOfChannels
                            For ItemNum = NumOfRowsT1 To menu.MenuItems(Column).MenuItems.Count - 1
                                menu.MenuItems(Column).MenuItems(ItemNum).Visible = uniDirPortAsSource
                            Next
                        End If
                    End With
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAvailablePorts")
        End Try
    End Sub

    ''' <summary>
    ''' The menu needs at least as many items as m_AssignedSlots has entries, and item i stands for
    ''' slot i + 1. Items without subitems are judged as whole slots; parent items are judged per
    ''' channel.
    ''' </summary>
    Private Sub SetAvailableSlots(ByVal menu As Menu)
        Try
            For i As Integer = 0 To m_AssignedSlots.GetUpperBound(0)
                With menu.MenuItems(i)

                    .Enabled = m_AssignedSlots(i)
                    If .Enabled Then

                        ' IsParent marks a slot item that has per-channel entries. This flag then
                        ' selects per-channel checking and can be cleared when the slot turns out
                        ' to be fully used.
                        Dim uniDirPortAsSource As Boolean = _
                          .IsParent
                        Dim singleChanUsedArray(NumOfRowsT1 - 1) As Boolean
                        For Each col As valrevexCrossConnect In xConnectCols
                            Dim srcChannelsResult As SetResult
                            If Not uniDirPortAsSource Then
                                ' For a plain slot item, any column whose port already uses this
                                ' slot disables the item and stops the scan.
                                If col.Port.SlotUsed(i + 1) Then
                                    .Text = "Slot " & (i + 1).ToString
                                    .Enabled = False
                                    Exit For
                                Else
                                    .Text = "Slot " & (i + 1).ToString & _
                                        " (" & CurrentVtOrTuLabel
                                    If m_AssignedVts(i) > 0 Then
                                        .Text = .Text & m_AssignedVts(i).ToString & ")"
                                    Else
                                        .Text = .Text & ")"
                                    End If
                                End If
                            Else
                                ' ChannelsUsedForSlot fills singleChanUsedArray for slot i + 1. If
                                ' it reports All, every channel entry is disabled and the
                                ' per-channel pass below is skipped.
                                srcChannelsResult = _
                                    col.Port.ChannelsUsedForSlot(i + 1, singleChanUsedArray)
                                If srcChannelsResult = SetResult.All Then
                                    For Each srcSingleCh As MenuItem In .MenuItems
                                        srcSingleCh.Enabled = False
                                    Next
                                    uniDirPortAsSource = False
                                    Exit For
                                End If
                            End If
                        Next
                        ' If no column reported the whole slot used, each channel entry is enabled
                        ' unless it is flagged in singleChanUsedArray.
                        If uniDirPortAsSource Then
                            For ch As Integer = 0 To singleChanUsedArray.GetUpperBound(0)
                                .MenuItems(ch).Enabled = Not singleChanUsedArray(ch)
                            Next
                        End If
                    Else
                        ' A slot that is not assigned keeps the bare "Slot n" text with no VT
                        ' label.
                        .Text = "Slot " & (i + 1).ToString
                    End If
                End With
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAvailableSlots")
        End Try
    End Sub

    Private Sub PtmSiteChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChA.Popup
        Try
            ' On first popup it builds 24 channel items, the original plus 23 clones, and attaches
            ' the click handler to item 0 only. The doubled && in the text shows a single literal
            ' ampersand in the menu.
            If PtmSiteChA.MenuItems.Count <= 1 Then
                For i As Integer = 0 To 23
                    If i > 0 Then
                        PtmSiteChA.MenuItems.Add(PtmSiteChACh1.CloneMenu)
                    End If
                    If i = 0 Then AddHandler PtmSiteChA.MenuItems(i).Click, AddressOf PtmSiteChACh_Click
                    PtmSiteChA.MenuItems(i).Text = "Ports Q&&P, Ch " & (i + 1).ToString
                Next
            End If
            ' Columns 2 and 3 are ports Q and P, matching the "Ports Q&P" text.
            SetAvailableChansFor2Ports(PtmSiteChA, 2, 3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PtmSiteChA_Popup")
        End Try
    End Sub
    Private Sub PtmSiteChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChB.Popup
        Try
            If PtmSiteChB.MenuItems.Count <= 1 Then
                For i As Integer = 0 To 23
                    If i > 0 Then
                        PtmSiteChB.MenuItems.Add(PtmSiteChBCh1.CloneMenu)
                    End If
                    If i = 0 Then AddHandler PtmSiteChB.MenuItems(i).Click, AddressOf PtmSiteChBCh_Click
                    PtmSiteChB.MenuItems(i).Text = "Ports Q&&P, Ch " & (i + 1).ToString
                Next
            End If
            SetAvailableChansFor2Ports(PtmSiteChB, 2, 3)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PtmSiteChB_Popup")
        End Try
    End Sub
    ''' <summary>
    ''' A channel entry is enabled only when that channel is unassigned on both ports. When the
    ''' parent item is disabled, its entries are left as they were.
    ''' </summary>
    Private Sub SetAvailableChansFor2Ports(ByVal menu As MenuItem, ByVal portNum1 As Integer, ByVal portNum2 As Integer)
        Try
            If menu.Enabled Then
                For ch As Integer = 0 To menu.MenuItems.Count - 1
                    menu.MenuItems(ch).Enabled = _
                      Not (xConnectCols(portNum1).Port.Channel(ch).Assigned Or _
                      xConnectCols(portNum2).Port.Channel(ch).Assigned)
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAvailableChans")
        End Try
    End Sub
    ''' <summary>
    ''' This is the single-port form of the same rule: entry ch is enabled only while that port's
    ''' channel ch is unassigned.
    ''' </summary>
    Private Sub SetAvailableChans(ByVal menu As MenuItem, ByVal portNum As Integer)
        Try
            If menu.Enabled Then
                For ch As Integer = 0 To menu.MenuItems.Count - 1
                    menu.MenuItems(ch).Enabled = _
                      Not xConnectCols(portNum).Port.Channel(ch).Assigned
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SetAvailableChans")
        End Try
    End Sub
#End Region

End Class
