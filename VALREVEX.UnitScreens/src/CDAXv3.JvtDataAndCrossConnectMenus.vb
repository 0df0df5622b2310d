' Drives the slot radio buttons of the JVT data page and the right-click menus of the
' cross-connect columns. The slot handlers and RefreshJvtDataSlots keep m_VTSlotCheckedIndex in
' step with the checked button, and they pass the group index to the data table and the alert
' arrays. Each popup handler rebuilds the text, enabled and visible state of its menu just before
' it shows, using shared unit fields such as m_AssignedSlots, m_AssignedVts, m_PdhMode,
' m_UnitE1Protection and the xConnectCols columns. Submenus that need one entry per slot, port or
' channel are grown once from a template item by CloneMenu, and after that only their state is
' refreshed. The helpers assume that item i of a menu matches slot i, column i or channel i. Each
' event handler catches its own exceptions and passes them to TransferError.
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.Drawing
Imports System.Windows.Forms
Imports System.Drawing.Drawing2D
Imports VALREVEX.Commands
Imports VALREVEX.UnitComponents
Imports VALREVEX.Unit
Imports VALREVEX.CommandResponses
Imports VALREVEX.VALREVEX.Alerts
Imports VALREVEX.VALREVEX.Controls



Public Partial Class CDAXv3
    Inherits UnitBaseControl

#Region "  Jvt Tab Code"

    ''' <summary>
    ''' The two slot handlers pass group indexes 11 and 12, and RefreshJvtDataTable turns these into
    ''' radio-button indexes 5 and 6.
    ''' </summary>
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
    ''' An unchecking event leaves m_VTSlotCheckedIndex at -1. Only the button that becomes checked
    ''' stores an index again, so no stale selection is kept.
    ''' </summary>
    Private Sub RefreshJvtDataTable(ByVal rb As RadioButton, ByVal grpIndex As Integer)
      m_VTSlotCheckedIndex = -1
      If rb.Checked = False Then Exit Sub
      'Keep Index
      m_VTSlotCheckedIndex = grpIndex - 6

      ' The data table, the alert arrays and the collection are retargeted only while the main tab
      ' control shows the page at index 7. On other pages only the stored index changes.
      If MainTabControl.SelectedIndex = 7 Then

        jvtDataTable.valrevexGrpIndex = grpIndex

        ' There are seven entries in each of VtAlertsArray and SlotAlertsArray, indexes 0 to 6,
        ' and every entry gets the same group index as the data table.
        For i As Integer = 0 To 6
          VtAlertsArray(i).SetGroupIndex(grpIndex)
          SlotAlertsArray(i).SetGroupIndex(grpIndex)
        Next

        ResetCollection(7, True)
      End If

    End Sub

#End Region

#Region "  Refresh Portal Control for one and three ports"

    ''' <summary>
    ''' The first pass enables each slot button and keeps the index of a checked button that is
    ''' still enabled. If no button qualifies, the second pass checks the first enabled button, and
    ''' the result decides whether the table and legend or the "none assigned" label is shown.
    ''' </summary>
    Private Sub RefreshJvtDataSlots()
      Try
        ' Set default value
        Dim bNoneAssigned As Boolean = True

        For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
          Dim rb As RadioButton = VTSlotRadioButtons(i)
          ' A button is enabled only when its slot is assigned and its VT value is either 255 or
          ' between 1 and 28 inclusive. For example, a value of 0 or 29 disables it even when the
          ' slot is assigned.
          Dim vtValue As Byte = CByte(m_AssignedVts(i))

          ' Set enable value to turn on or off radio button in JvtTab
          rb.Enabled = (m_AssignedSlots(i) AndAlso (vtValue = 255 OrElse (vtValue > 0 AndAlso vtValue < 29)))

          If rb.Checked Then
            If rb.Enabled Then
              bNoneAssigned = False
              ' Keep Index
              m_VTSlotCheckedIndex = i
            Else
              ' Reset checked
              rb.Checked = False
              ' Unchecking a button that has just been disabled keeps the panel from showing data
              ' for a slot that can no longer be used.
              m_VTSlotCheckedIndex = -1
            End If
          End If

        Next

        ' Setting Checked to True below can raise that button's CheckedChanged handler. The index
        ' is then stored explicitly as the array position.
        If bNoneAssigned Then
          m_VTSlotCheckedIndex = -1
          ' Change checked radio button
          For i As Integer = 0 To VTSlotRadioButtons.GetUpperBound(0)
            Dim rb As RadioButton = VTSlotRadioButtons(i)

            ' Find first enabled radio button
            If rb.Enabled Then
              ' Change checked
              rb.Checked = True
              ' Keep Index
              m_VTSlotCheckedIndex = i
              Exit For
            End If
          Next
        End If

        ' Get assigned value
        Dim bAssigned As Boolean = (m_VTSlotCheckedIndex >= 0)

        ' Set Visible 
        Me.jvtDataTable.Visible = bAssigned
        ' When no slot could be selected, the table and the legend are hidden together and only
        ' lblNoAssigned remains.
        Me.pnlLegend.Visible = bAssigned
        Me.lblNoAssigned.Visible = Not bAssigned
      Catch ex As Exception
        TransferError(ex, Me.Name & ".RefreshJvtDataSlots")
      End Try

    End Sub

#End Region

#Region "  Connect Or Hairpin One Port from other ports for One and three ports  "
    ''' <summary>
    ''' Before cmSlot is shown, SetAvailableSlots refreshes each slot item's enabled state and its
    ''' VT label.
    ''' </summary>
    Private Sub cmSlot_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSlot.Popup
      Try
        SetAvailableSlots(Me.cmSlot)
      Catch ex As Exception
        TransferError(ex, Me.Name & ".cmSlot_Popup")
      End Try
    End Sub

    ''' <summary>
    ''' Finds the cross-connect column whose child was right-clicked and reads the clicked port and
    ''' row. It derives a set of blocking flags and then sets every item of cmPort from them. The
    ''' final block can still disable all top-level items, so the later steps win over the earlier
    ''' ones.
    ''' </summary>
    Private Sub cmPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmPort.Popup
      Try

        'Find channel name
        Dim xconn As valrevexCrossConnect = DirectCast(Me.cmPort.SourceControl.Parent, valrevexCrossConnect)
        ' Get index of clicked port
        Dim clickedPort As Integer = xconn.valrevexDpArrayIndex
        ' Find clicked row
        Dim clickedRow As Integer = xconn.ClickedRow
        ' ClickedRow is 1-based. It appears unchanged in the label and is reduced by one to index
        ' Port.Channel.
        Dim chanLabel As String = "Ch " & clickedRow.ToString()
        ' The port letter counts down from S by column index. Column 0 gives Chr(83) "S", and
        ' column 2 gives Chr(81) "Q", which matches the "Q&&P" wording used for columns 2 and 3.
        Dim portLetter = "Port " & Chr(83 - clickedPort)
        Dim selectedChan = xconn.Port.Channel(xconn.ClickedRow - 1)

        ' This is True when any channel of the clicked port carries a reservation. It then blocks
        ' the whole-port Connect item.
        Dim assignedChansExist = False
        For ichanstat As Integer = 0 To xconn.Port.NumberOfChannels - 1
          If ChanReservedStatus(clickedPort, ichanstat) <> ChannelReservedType.None Then
            assignedChansExist = True
            Exit For
          End If
        Next

        ' Any drop-port state other than None counts as not ready, which disables both the
        ' whole-port Connect and Hairpin items.
        Dim ds1PortNotReady As Boolean = (xconn.Port.State <> DropPortState.None)
        ' Same-DS1 mode applies only when all of these hold: the new E1 firmware is in use, PDH
        ' runs in PXP mode, and E1 protection is E1_dt1 or E1_dt2.
        Dim enableMenusConnectingDs1ToSameDs1 = (UsingNewE1Firmware) And (m_PdhMode = UnitPdhMode.PXPMode) And ((m_UnitE1Protection = UnitE1Protection.E1_dt1) Or (m_UnitE1Protection = UnitE1Protection.E1_dt2))
        ' The timing source is compared case-insensitively, so "TIFPORT" and "tifport" both count
        ' as a TIF or JIF timing port.
        Dim isD63ClkE1Port As Boolean = m_TimingSource.ToLowerInvariant = "tifport" Or m_TimingSource.ToLowerInvariant = "jifport"
        Dim disableAddsToThisDs1 As Boolean = False
        ' And binds tighter than Or here, which gives two cases. The first is a remote unit, not
        ' timed from a TIF or JIF port, whose clicked channel is NMS. The second is same-DS1 mode
        ' under E1_dt1 on column 3 with an NMS channel.
        disableAddsToThisDs1 = (((Not m_IsLocal And Not (isD63ClkE1Port)) And (selectedChan.Mode = PortChannelMode.NMS))) Or enableMenusConnectingDs1ToSameDs1 And (m_UnitE1Protection = UnitE1Protection.E1_dt1) And (clickedPort = 3) And (selectedChan.Mode = PortChannelMode.NMS)

        ' Disable add operations which use this port's dsm-port or a dsm-nms channel
        ' Remote ports and TIF ports can use a dsm-nms channel but have to be added outside of this control. Disable add operations for these ports and channels here
        Dim disableAddsToNms As Boolean = False
        ' GetNmsChannelIndex returning 0 or more means the port has an NMS channel. Such a port on
        ' a remote unit that is not timed from TIF or JIF gets no whole-port or NMS edits from
        ' this menu.
        disableAddsToNms = (((Not m_IsLocal And Not (isD63ClkE1Port)) And (xconn.Port.GetNmsChannelIndex >= 0)))
        ' V1 counts as ready when at least one slot in m_AssignedSlots is True.
        Dim isV1Ready As Boolean = (System.Linq.Enumerable.Contains(m_AssignedSlots, True))

        ' Set menu text
        Me.ClearCh.Text = "Clear " & portLetter & ", " & chanLabel
        Me.ClearCh.Enabled = Not disableAddsToThisDs1

        Me.ConnectCh.Text = "Connect " & portLetter & ", " & chanLabel & " to"
        ' With the old firmware, channel Connect skips the assigned-slot requirement. The same-DS1
        ' block still applies.
        Me.ConnectCh.Enabled = (isV1Ready Or (Not UsingNewE1Firmware)) And Not disableAddsToThisDs1

        Me.HpCh.Text = "Hairpin " & portLetter & ", " & chanLabel & " to"
        Me.HpCh.Enabled = Not disableAddsToThisDs1

        ' Set menu text
        Me.ClearPort.Text = "Clear " + portLetter
        ' In same-DS1 mode, Clear Port is unavailable on columns 2 and 3.
        Me.ClearPort.Enabled = Not (enableMenusConnectingDs1ToSameDs1 And ((clickedPort = 2) Or (clickedPort = 3))) And Not disableAddsToThisDs1 And Not disableAddsToNms

        Me.ConnectPort.Text = "Connect " + portLetter + " to"
        ' The inner test reads (no reserved channels And V1 ready) Or old firmware. Old firmware
        ' therefore skips the reservation and slot checks, but the port state and NMS checks still
        ' apply.
        Me.ConnectPort.Enabled = Not ds1PortNotReady And ((Not assignedChansExist) And isV1Ready Or Not UsingNewE1Firmware) And Not disableAddsToNms

        Me.HpPort.Text = "Hairpin " + portLetter + " to"
        Me.HpPort.Enabled = Not ds1PortNotReady And Not disableAddsToThisDs1

        ' Set menu text
        Me.SetToNMS.Text = "Set " & portLetter & ", " & chanLabel & " to NMS"
        ' Setting a channel to NMS needs PdhModeAny, and also needs either a local unit or TIF or
        ' JIF timing.
        Me.SetToNMS.Enabled = xconn.PdhModeAny And (m_IsLocal Or isD63ClkE1Port) And Not disableAddsToNms
        ' Chr(171) and Chr(187) are angle quotation marks that wrap the word Clear in the item
        ' text.
        Me.SetToCleared.Text = "Set " & portLetter & ", " & chanLabel & " as " & Chr(171) & "Clear" & Chr(187) & " Channel"
        Me.SetToCleared.Checked = selectedChan.DMode = ChannelDataMode.Clear

        Me.SetAllToCleared.Text = "Set " & portLetter & " Channels as " & Chr(171) & "Clear" & Chr(187)
        Me.ResetAllCleared.Text = "Reset " & portLetter & " Channels from " & Chr(171) & "Clear" & Chr(187)

        ' Prohibit setting channel to cleared if PDH is set to PXP
        If m_PdhMode = UnitPdhMode.PXPMode Then
          ' Under PXP mode, the cleared-channel items and their separator are both hidden and
          ' disabled.
          Me.ResetAllCleared.Visible = False
          Me.SetToCleared.Visible = False
          Me.SetAllToCleared.Visible = False
          Me.MenuClearedSeperator.Visible = False

          Me.ResetAllCleared.Enabled = False
          Me.SetToCleared.Enabled = False
          Me.SetAllToCleared.Enabled = False
        Else
          Me.ResetAllCleared.Visible = True
          Me.SetToCleared.Visible = True
          Me.SetAllToCleared.Visible = True
          Me.MenuClearedSeperator.Visible = True

          ' Reset is offered only when at least one channel is cleared, and Set All only while
          ' some channel is not yet cleared.
          Me.ResetAllCleared.Enabled = (xconn.PdhModeAny And xconn.Port.ClearedChanCount > 0)
          ' A single channel can be marked cleared only when it is assigned, is in JifPort mode
          ' and is not a PRBS channel.
          Me.SetToCleared.Enabled = xconn.PdhModeAny And selectedChan.Assigned And (selectedChan.Mode = PortChannelMode.JifPort Or selectedChan.Mode = PortChannelMode.JifPort) And (selectedChan.PrbsMode = ChannelPrbsMode.NonPrbs)
          Me.SetAllToCleared.Enabled = xconn.PdhModeAny And xconn.Port.NumberOfChannels <> xconn.Port.ClearedChanCount
        End If

        Me.SetToPRBS.Text = "Set " & portLetter & ", " & chanLabel & " as PRBS Channel"
        ' NMS channels cannot become PRBS channels. The Checked mark shows the channel's current
        ' PRBS mode.
        Me.SetToPRBS.Enabled = xconn.PdhModeAny And Not selectedChan.Mode = PortChannelMode.NMS
        Me.SetToPRBS.Checked = selectedChan.PrbsMode = ChannelPrbsMode.Prbs

        Me.SetAllToPRBS.Text = "Set " & portLetter & " Channels as PRBS Channels"
        Me.SetAllToPRBS.Enabled = xconn.PdhModeAny

        Me.ResetAllPRBS.Text = "Reset " & portLetter & " Channels from PRBS Channels"
        Me.ResetAllPRBS.Enabled = xconn.PdhModeAny

        Me.ClearTable.Enabled = (Not enableMenusConnectingDs1ToSameDs1) And (Not disableAddsToThisDs1)

        ' This tests Port.PortNumber, not the column index. The PTM hairpin submenus appear for
        ' port number 0, or for port number 1 in same-DS1 mode.
        If xconn.Port.PortNumber = 0 Or (xconn.Port.PortNumber = 1 And enableMenusConnectingDs1ToSameDs1) Then
          Me.HpPtmChA.Visible = True
          Me.HpPtmChB.Visible = True
          ' Columns 2 and 3 feed the Q and P targets. A column can take the drop only when its
          ' mode is ShareDrop or ShareTie and its port state is Connected or None.
          Dim ptmdropAenabled = ((xConnectCols(2).SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareDrop Or xConnectCols(2).SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareTie) And (xConnectCols(2).Port.State = DropPortState.Connected Or xConnectCols(2).Port.State = DropPortState.None))
          Dim ptmdropBenabled = ((xConnectCols(3).SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareDrop Or xConnectCols(3).SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareTie) And (xConnectCols(3).Port.State = DropPortState.Connected Or xConnectCols(3).Port.State = DropPortState.None))
          Me.EndPtmPortQChA.Enabled = ptmdropAenabled And Not disableAddsToThisDs1 And Not enableMenusConnectingDs1ToSameDs1
          Me.EndPtmPortPChA.Enabled = ptmdropBenabled And Not disableAddsToThisDs1 And Not enableMenusConnectingDs1ToSameDs1

          Me.EndPtmPortQChB.Enabled = Me.EndPtmPortQChA.Enabled
          Me.EndPtmPortPChB.Enabled = Me.EndPtmPortPChA.Enabled

          ' Visibility follows the enabled state, so an end-port target that cannot be used is
          ' hidden rather than greyed out.
          Me.EndPtmPortQChA.Visible = Me.EndPtmPortQChA.Enabled
          Me.EndPtmPortPChA.Visible = Me.EndPtmPortPChA.Enabled

          Me.EndPtmPortQChB.Visible = Me.EndPtmPortQChB.Enabled
          Me.EndPtmPortPChB.Visible = Me.EndPtmPortPChB.Enabled

          ' Routing across the site needs both Q and P to accept a drop. Channel B always mirrors
          ' the state of channel A.
          Me.PtmSiteChA.Enabled = ptmdropBenabled And ptmdropAenabled And Not disableAddsToThisDs1
          Me.PtmSiteChB.Enabled = Me.PtmSiteChA.Enabled

          ' The PTM hairpin parent needs this column in T1E1 mode, or ShareDrop in same-DS1 mode,
          ' and at least one enabled target under it.
          Me.HpPtmChA.Enabled = (xconn.SelectedPortMode = valrevexCrossConnect.UnitPortModes.T1E1 Or (xconn.SelectedPortMode = valrevexCrossConnect.UnitPortModes.ShareDrop And enableMenusConnectingDs1ToSameDs1)) And (Me.EndPtmPortQChA.Enabled Or Me.EndPtmPortPChA.Enabled Or Me.PtmSiteChA.Enabled) And Not disableAddsToThisDs1
          Me.HpPtmChB.Enabled = Me.HpPtmChA.Enabled
        Else
          Me.HpPtmChA.Visible = False
          Me.HpPtmChB.Visible = False
        End If

        ' This runs last so that it overrides everything above. In same-DS1 mode, a reserved
        ' clicked channel disables every top-level item of cmPort.
        If enableMenusConnectingDs1ToSameDs1 Then
          Dim ichanstat = ChanReservedStatus(clickedPort, clickedRow - 1)
          If ichanstat <> ChannelReservedType.None Then
            For Each singleMenu As System.Windows.Forms.MenuItem In cmPort.MenuItems
              singleMenu.Enabled = False
            Next
          End If
          ' Under E1_dt1, column 3 never offers Set to NMS in same-DS1 mode, even when the channel
          ' is free.
          If (m_UnitE1Protection = UnitE1Protection.E1_dt1) And clickedPort = 3 Then
            Me.SetToNMS.Enabled = False
          End If
        End If
      Catch ex As Exception
        TransferError(ex, Me.Name & ".cmPort_Popup")
      End Try
    End Sub

    ' **** Adds **** 

    Private Sub ConnectCh_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectCh.Popup
      Try
        Dim nextMenu As MenuItem
        ' At first popup the menu holds only its design-time item. That item's channel entries get
        ' the Click handler, and six clones of vc1 are added for Slots 2 to 7. Later popups see
        ' seven items and skip this step.
        If Me.ConnectCh.MenuItems.Count <= 1 Then
          ' Load once
          For Each nextMenu In Me.ConnectCh.MenuItems.Item(0).MenuItems
            AddHandler nextMenu.Click, AddressOf Me.ConnectCh_Click
          Next
          For i As Integer = 0 To 6
            If i > 0 Then
              Me.ConnectCh.MenuItems.Add(Me.vc1.CloneMenu())
            End If
          Next
        End If
        ' SetAvailableSlots sets the enabled state first. The loop below then rewrites each text,
        ' adding the VT number only for enabled slots that have one.
        SetAvailableSlots(Me.ConnectCh)

        ' Add assigned state
        For i As Integer = 0 To 6
          Me.ConnectCh.MenuItems(i).Text = "Slot " & CStr(i + 1)

          ' For example, if slot index 2 is enabled and m_AssignedVts(2) is 5, the text becomes
          ' "Slot 3 (" plus the label, then "5)". A disabled slot shows the label with no number.
          If Me.ConnectCh.MenuItems(i).Enabled AndAlso m_AssignedVts(i) > 0 Then
            Dim mi As MenuItem = Me.ConnectCh.MenuItems(i)
            ' Assigned
            mi.Text = mi.Text & " (" & CurrentVtOrTuLabel & CStr(m_AssignedVts(i)) & ")"
          Else
            Dim mi As MenuItem = Me.ConnectCh.MenuItems(i)
            ' Not Assigned
            mi.Text = mi.Text & " (" & CurrentVtOrTuLabel & ")"
          End If
        Next
      Catch ex As Exception
        TransferError(ex, Me.Name & ".ConnectCh_Popup")
      End Try
    End Sub

    Private Sub ConnectPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectPort.Popup
      Try
        SetAvailableSlots(Me.ConnectPort)
      Catch ex As Exception
        TransferError(ex, Me.Name & ".ConnectPort_Popup")
      End Try
    End Sub

    Private Sub HpCh_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpCh.Popup
      Try
        ' This is built once in the same way. The Click handler is wired to the first item's
        ' channel entries, then three clones of hp1 are added and named Port R, Q and P (i = 1 to
        ' 3). Menu item i therefore lines up with xConnectCols(i).
        If Me.HpCh.MenuItems.Count <= 1 Then
          ' Load once
          For Each item As MenuItem In Me.HpCh.MenuItems.Item(0).MenuItems
            AddHandler item.Click, AddressOf Me.HpCh_Click
          Next
          For i As Integer = 1 To 3
            Dim newMenu As MenuItem = Me.HpCh.MenuItems(Me.HpCh.MenuItems.Add(Me.hp1.CloneMenu()))
            newMenu.Text = "Port " + Chr(83 - i)
          Next
        End If
        ' Channel hairpin passes CheckChannels True, so each target port is judged per channel.
        SetAvailablePorts(Me.HpCh, True)
      Catch ex As Exception
        TransferError(ex, Me.Name & ".HpCh_Popup")
      End Try
    End Sub

    Private Sub HpPort_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles HpPort.Popup
      Try
        ' Whole-port hairpin passes False, so a target port is offered only when its state is
        ' None.
        SetAvailablePorts(Me.HpPort, False)
      Catch ex As Exception
        TransferError(ex, Me.Name & ".HpPort_Popup")
      End Try
    End Sub

    ''' <summary>
    ''' Item iPort of the menu stands for column iPort, so the menu needs at least as many items as
    ''' xConnectCols. A port is ruled out if it is the clicked column, is unused, is in BITS mode,
    ''' or has no hairpin mode with the clicked column.
    ''' </summary>
    Private Sub SetAvailablePorts(ByVal menu As System.Windows.Forms.MenuItem, ByVal CheckChannels As Boolean)
      Try
        ' Find channel name
        Dim xconn As valrevexCrossConnect = DirectCast(menu.GetContextMenu.SourceControl.Parent, valrevexCrossConnect)
        For iPort As Integer = 0 To Me.xConnectCols.Length - 1
          If xconn.valrevexDpArrayIndex = iPort Then
            ' Disabled this port
            menu.MenuItems(iPort).Enabled = False
          ElseIf xConnectCols(iPort).SelectedPortMode = valrevexCrossConnect.UnitPortModes.None Then
            ' Disabled an unused port
            menu.MenuItems(iPort).Enabled = False
          ElseIf xConnectCols(iPort).SelectedPortMode = valrevexCrossConnect.UnitPortModes.BITS Then
            ' Disabled an unused port
            menu.MenuItems(iPort).Enabled = False
          ElseIf GetHairPinMode(xconn, xConnectCols(iPort)) = HairPinMode.None Then
            menu.MenuItems(iPort).Enabled = False
          ElseIf Not CheckChannels Then
            menu.MenuItems(iPort).Enabled = (xConnectCols(iPort).Port.State = DropPortState.None)
          Else
            ' In channel mode, a target that is not Disabled is checked channel by channel. If no
            ' channel item stays enabled, the port item is disabled as well.
            menu.MenuItems(iPort).Enabled = xConnectCols(iPort).Port.State <> DropPortState.Disabled
            If menu.MenuItems(iPort).Enabled Then
              ' This port have to be checked about available control or not
              SetAvailableChans(menu.MenuItems(iPort), iPort, xconn.valrevexDpArrayIndex)

              ' Check channel menu created
              Dim enabled As Boolean = False
              For Each mi As MenuItem In menu.MenuItems(iPort).MenuItems
                If mi.Enabled = True Then
                  enabled = True
                  Exit For
                End If
              Next

              If enabled = False Then
                ' Disable Port
                menu.MenuItems(iPort).Enabled = False
              Else
                ' Items from index NumOfRowsT1 upward stay visible only while the submenu has no
                ' more items than the target port has channels. A port with fewer channels than
                ' items hides all of those extra rows.
                Dim phys_visible = menu.MenuItems(iPort).MenuItems.Count <= xConnectCols(iPort).Port.NumberOfChannels
                For v1 As Integer = NumOfRowsT1 To menu.MenuItems(iPort).MenuItems.Count - 1
                  menu.MenuItems(iPort).MenuItems(v1).Visible = phys_visible
                Next
              End If

            End If
          End If
        Next
      Catch ex As Exception
        TransferError(ex, Me.Name & ".SetAvailablePorts")
      End Try
    End Sub

    ''' <summary>
    ''' This handles two menu shapes. A leaf slot item is disabled when any column already uses that
    ''' slot. A parent slot item keeps per-channel entries that are disabled according to the
    ''' reservations reported for the slot.
    ''' </summary>
    Private Sub SetAvailableSlots(ByVal menu As System.Windows.Forms.Menu)
      Try
        Dim isParentMenu As Boolean
        Dim resvd() As Boolean
        Dim SlotResult As SetResult
        Dim newItem As System.Windows.Forms.MenuItem
        For slot As Integer = 0 To m_AssignedSlots.GetUpperBound(0)
          Dim item As System.Windows.Forms.MenuItem = menu.MenuItems(slot)
          item.Enabled = m_AssignedSlots(slot)
          If item.Enabled Then
            isParentMenu = item.IsParent
            ' A fresh array of NumOfRowsT1 False values is made for each slot. The parent slot's
            ' submenu must hold at least that many items.
            ReDim resvd(NumOfRowsT1 - 1)
            ' Check menu
            For iPort As Integer = 0 To xConnectCols.Length - 1
              If isParentMenu = False Then
                ' SlotUsed and ChannelsUsedForSlot take 1-based slot numbers, so index 0 is passed
                ' as slot 1.
                If xConnectCols(iPort).Port.SlotUsed(slot + 1) Then
                  ' Disable slot
                  item.Text = "Slot " & CStr(slot + 1)
                  item.Enabled = False
                  Exit For
                Else
                  item.Text = "Slot " & CStr(slot + 1) & " (" & CurrentVtOrTuLabel
                  If m_AssignedVts(slot) > 0 Then
                    ' Assigned
                    item.Text = item.Text & CStr(m_AssignedVts(slot)) & ")"
                  Else
                    ' Not Assigned
                    item.Text = item.Text & ")"
                  End If
                End If
              Else
                SlotResult = xConnectCols(iPort).Port.ChannelsUsedForSlot(slot + 1, resvd)
                ' A result of All from any column disables every channel of this slot. Clearing
                ' isParentMenu then skips the per-channel step below, while the slot item itself
                ' stays enabled.
                If SlotResult = SetResult.All Then
                  ' Disable slot
                  For Each newItem In item.MenuItems
                    newItem.Enabled = False
                  Next
                  isParentMenu = False
                  Exit For
                End If
              End If
            Next
            If isParentMenu Then
              ' Enable or Disable channel
              Dim chan As Integer
              For chan = 0 To resvd.GetUpperBound(0)
                ' Each channel entry is enabled only when resvd reports it free after the loop
                ' over the columns.
                item.MenuItems(chan).Enabled = Not resvd(chan)
              Next
            End If
          Else
            ' Not assigned slot
            item.Text = "Slot " & CStr(slot + 1)
          End If
        Next
      Catch ex As Exception
        TransferError(ex, Me.Name & ".SetAvailableSlots")
      End Try
    End Sub


#End Region

#Region "  Routing from this to 1 or 3 ports "

    Private Sub PtmSiteChA_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChA.Popup
      Try
        Dim rowCount As Integer
        ' Built once, with one row per channel: the NumOfRowsE1 rows when the unit option is E1,
        ' otherwise NumOfRowsT1. Item 0 is the template that gets the click handler, and the other
        ' rows are clones of PtmSiteChACh1. The doubled ampersand makes "Q&P" show a literal
        ' ampersand instead of a mnemonic.
        If Me.PtmSiteChA.MenuItems.Count <= 1 Then
          rowCount = NumOfRowsT1
          If m_UnitOption = m_E1Option Then rowCount = NumOfRowsE1

          For i As Integer = 0 To rowCount - 1
            If i > 0 Then
              Me.PtmSiteChA.MenuItems.Add(Me.PtmSiteChACh1.CloneMenu())
            Else
              AddHandler Me.PtmSiteChA.MenuItems(i).Click, AddressOf Me.PtmSiteChACh_Click
            End If
            Me.PtmSiteChA.MenuItems(i).Text = "Ports " + "Q&&P" + ", " & "Ch " & (i + 1).ToString
          Next
        End If
        ' Site routing needs the same channel free on both columns 2 and 3 (Q and P).
        SetAvailableChansFor2Ports(Me.PtmSiteChA, 2, 3)
        ' When every channel row is disabled, the parent is disabled too. cmPort_Popup sets
        ' PtmSiteChA.Enabled again on each port-menu popup.
        If (System.Linq.Enumerable.All(System.Linq.Enumerable.OfType(Of MenuItem)(Me.PtmSiteChA.MenuItems), AddressOf IsMenuItemDisabled)) Then

          Me.PtmSiteChA.Enabled = False
        End If
      Catch ex As Exception
        TransferError(ex, Me.Name & ".PtmSiteChA_Popup")
      End Try
    End Sub

    ''' <summary>
    ''' A channel item that cannot be picked; the PTM site menus are disabled when every item is.
    ''' </summary>
    Private Function IsMenuItemDisabled(ByVal item As MenuItem) As Boolean
      Return Not item.Enabled
    End Function

    ''' <summary>
    ''' Mirrors PtmSiteChA_Popup for channel B, using its own template PtmSiteChBCh1 and its own
    ''' click handler.
    ''' </summary>
    Private Sub PtmSiteChB_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles PtmSiteChB.Popup
      Try
        Dim rowCount As Integer
        If Me.PtmSiteChB.MenuItems.Count <= 1 Then
          rowCount = NumOfRowsT1
          If m_UnitOption = m_E1Option Then rowCount = NumOfRowsE1

          For i As Integer = 0 To rowCount - 1
            If i > 0 Then
              Me.PtmSiteChB.MenuItems.Add(Me.PtmSiteChBCh1.CloneMenu())
            Else
              AddHandler Me.PtmSiteChB.MenuItems(i).Click, AddressOf Me.PtmSiteChBCh_Click
            End If
            Me.PtmSiteChB.MenuItems(i).Text = "Ports " + "Q&&P" + ", " & "Ch " & (i + 1).ToString
          Next
        End If
        SetAvailableChansFor2Ports(Me.PtmSiteChB, 2, 3)
        If (System.Linq.Enumerable.All(System.Linq.Enumerable.OfType(Of MenuItem)(Me.PtmSiteChB.MenuItems), AddressOf IsMenuItemDisabled)) Then

          Me.PtmSiteChB.Enabled = False
        End If
      Catch ex As Exception
        TransferError(ex, Me.Name & ".PtmSiteChB_Popup")
      End Try
    End Sub

    ''' <summary>
    ''' Channel item chan is enabled only when that channel is unassigned and unreserved on both
    ''' ports. The menu therefore must not have more items than either port has channels. A disabled
    ''' parent is left as it is.
    ''' </summary>
    Private Sub SetAvailableChansFor2Ports(ByVal menu As System.Windows.Forms.MenuItem, ByVal portNum1 As Integer, ByVal portNum2 As Integer)
      Try
        If menu.Enabled Then

          ' Check channel menu created
          For chan As Integer = 0 To menu.MenuItems.Count - 1
            menu.MenuItems.Item(chan).Enabled = Not (xConnectCols(portNum1).Port.Channel(chan).Assigned = True Or xConnectCols(portNum2).Port.Channel(chan).Assigned = True Or Not ChanReservedStatus(portNum1, chan) = ChannelReservedType.None Or Not ChanReservedStatus(portNum2, chan) = ChannelReservedType.None)
          Next
        End If
      Catch ex As Exception
        TransferError(ex, Me.Name & ".SetAvailableChans")
      End Try
    End Sub


    ''' <summary>
    ''' A channel of the target port is offered only when it is unassigned and has no reservation.
    ''' </summary>
    Private Sub SetAvailableChans(ByVal menu As System.Windows.Forms.MenuItem, ByVal portNum As Integer, ByVal clickedPort As Integer)
      Try
        If menu.Enabled Then
          ' Check channel menu created
          Dim assignedButNotReservedChannel = 0
          For chan As Integer = 0 To menu.MenuItems.Count - 1
            menu.MenuItems.Item(chan).Enabled = Not (xConnectCols(portNum).Port.Channel(chan).Assigned = True Or Not ChanReservedStatus(portNum, chan) = ChannelReservedType.None)
          Next
          ' With the new firmware under E1_dt1 or E1_dt2, a link between columns 2 and 3 must keep
          ' the same channel. For example, a click on row 5 gives index 4, so only "Ch 5" of the
          ' other port can stay enabled, and only if the rule above allowed it.
          If UsingNewE1Firmware And ((m_UnitE1Protection = UnitE1Protection.E1_dt2) Or (m_UnitE1Protection = UnitE1Protection.E1_dt1)) Then
            assignedButNotReservedChannel = xConnectCols(clickedPort).ClickedRow - 1

            If (((clickedPort = 2) And (portNum = 3)) Or ((clickedPort = 3) And (portNum = 2))) Then
              For chan As Integer = 0 To menu.MenuItems.Count - 1
                If chan <> assignedButNotReservedChannel Then
                  menu.MenuItems.Item(chan).Enabled = False
                End If
              Next
            End If
          End If
        End If
      Catch ex As Exception
        TransferError(ex, Me.Name & ".SetAvailableChans")
      End Try
    End Sub


#End Region

  End Class
