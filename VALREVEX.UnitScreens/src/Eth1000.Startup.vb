' Event handlers for one unit screen, grouped around three jobs. The first is general panel
' behaviour: help text, TDM mode sync, frame-mode choices and load-defaults confirmation. The
' second is paging a dynamic MAC table in eight subgroups (m_Mac_Grp 0..7), where each pair of
' subgroups shares one datapoint group index, so a collection reload happens only when a step
' crosses into a new pair. The third is editing eight per-port allowed-MAC controls, of which one
' is shown at a time, through the GbeAddressToAdd1 edit box; MacToAdd commits every add or edit.
' Firmware version 64 is the dividing line throughout: it adds one to every collection index built
' from tab positions and turns the QVLAN controls on or off.
Imports VALREVEX.Service.Extensions
Imports Defs
Imports ValrevexControls
Imports ValrevexObjects

Partial Public Class Eth1000

#Region " Methods "

#Region " Startup/Shutdown "

    Private Sub lblTdm_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTdm1.MouseEnter, lblTdm2.MouseEnter, lblTdm3.MouseEnter, lblTdm4.MouseEnter
        Dim lbl As Label = CType(sender, Label)
        ' The pipe number is the label's TabIndex minus 603, so TabIndex 604 shows "#1" and 607
        ' shows "#4"; the four labels must keep those tab indices for the text to match.
        lblHelp.Text = "STS-1 assignments and PVID assignments for TDM pipe #" & (lbl.TabIndex - 603)
    End Sub

    Private Sub lblTdm_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblTdm1.MouseLeave, lblTdm2.MouseLeave, lblTdm3.MouseLeave, lblTdm4.MouseLeave
        lblHelp.Text = ""
    End Sub

    Private Sub PortMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' With no unit attached there is nothing to sync, so the handler does nothing.
        If Unit Is Nothing Then Return
        'We need to clear out unused slots when we change modes so the edges don't appear enabled in STS-1 allocation mode
        ValrevexGbeTdmSlots1.Clear_Extra_Slots(LinePortMode.ValueTag(CType(LinePortMode, ComboBox).Text))
        ' Clear_Extra_Slots takes the numeric ValueTag of the selected text, while TdmMode takes
        ' the display text itself; the clear runs first so stale slots are gone before the new
        ' mode is applied.
        ValrevexGbeTdmSlots1.TdmMode = CType(LinePortMode, ComboBox).Text
        ' The input-side slot control gets the same two steps as ValrevexGbeTdmSlots1, which keeps
        ' both views in the same mode.
        ValrevexGbeTdmIn1.Clear_Extra_Slots(LinePortMode.ValueTag(CType(LinePortMode, ComboBox).Text))
        ValrevexGbeTdmIn1.TdmMode = CType(LinePortMode, ComboBox).Text
    End Sub

    Private Sub FrameMode_Dropdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles FrameMode.DropDown
        ' Only units below firmware 32 have their list rebuilt here; newer units keep whatever
        ' items the combo box already holds.
        If Unit.Version < 32 Then
            Dim j As Integer
            ' The datapoint is looked up by name in the group one below the control's
            ' valrevexGrpIndex.
            Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Unit.DatapointByName(FrameMode.valrevexGrpIndex - 1, FrameMode.valrevexDpName)
            If dp IsNot Nothing Then
                Dim av As Object = dp.AllowedValues
                If av IsNot Nothing Then
                    CType(FrameMode, ComboBox).Items.Clear()
                    ' The loop stops at length - 2, so the last allowed value is left out; with
                    ' five allowed values, items 0 to 3 are added.
                    For j = 0 To av.length - 2
                        CType(FrameMode, ComboBox).Items.Add(av(j))
                    Next
                End If
            End If
        End If
    End Sub

    Private Sub cmdLoadDefaults_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Nothing changes unless the user answers OK to the warning.
        If MsgBox("Loading of the unit default configuration REPLACES the unit configuration information. " & _
                  "This operation CANNOT BE UNDONE. " & _
                  "Do you wish to continue? ", vbOKCancel, "Load Defaults") = vbOK Then
            ' The Tag flag is set before the selection changes, so the text-change handling in
            ' LoadDflts_TextChanged already sees True when it runs; if the item already reads
            ' "Enabled", neither the flag nor the selection is touched.
            If LoadDefaults9.SelectedItem <> "Enabled" Then
                LoadDefaults9.Tag = True
                LoadDefaults9.SelectedItem = "Enabled"
            End If
        End If
    End Sub

    ''' <summary>
    ''' Three states: a Tag of Nothing means no load was ever requested and the button is left
    ''' alone. True means the request just went out: the button turns Wheat and the flag drops to
    ''' False. False means a later change arrived, and the button returns to the normal control
    ''' colour.
    ''' </summary>
    Private Sub LoadDflts_TextChanged()
        If LoadDefaults9.Tag Is Nothing Then Return
        If CType(LoadDefaults9.Tag, Boolean) Then
            cmdLoadDefaults.BackColor = Color.Wheat
            LoadDefaults9.Tag = False
        Else
            cmdLoadDefaults.BackColor = SystemColors.Control
        End If
    End Sub


    Private Sub Topology_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles Topology1x.TextChanged, Topology2.TextChanged, Topology3.TextChanged, Topology4.TextChanged
        Dim topol As valrevexComboBox = CType(sender, valrevexComboBox)
        ' Only a topology of "NONE", matched in any case, does anything; any other text leaves the
        ' slot control unchanged.
        If topol.Text.ToUpper = "NONE" Then
            Dim sectorNum As Integer
            ' The sender is mapped to a sector from 0 to 3, with -1 for an unknown combo box; the
            ' number is used only as a gate, so an unknown sender does nothing.
            If topol Is Topology1x Then
                sectorNum = 0
            ElseIf topol Is Topology2 Then
                sectorNum = 1
            ElseIf topol Is Topology3 Then
                sectorNum = 2
            ElseIf topol Is Topology4 Then
                sectorNum = 3
            Else
                sectorNum = -1
            End If
            If sectorNum > -1 Then
                ' The topology text itself, for example "None" from Topology3, becomes the slot
                ' control's TdmMode.
                ValrevexGbeTdmSlots1.TdmMode = topol.Text
            End If
        End If
    End Sub

    ''' <summary>
    ''' A topology chosen in its drop-down goes the way of a text change (Topology_Changed).
    ''' </summary>
    Private Sub Topology_CbValueChanged(ByVal cb As valrevexComboBox) Handles Topology1x.OnCbValueChanged, Topology2.OnCbValueChanged, Topology3.OnCbValueChanged, Topology4.OnCbValueChanged
        ' Topology_Changed ignores its event arguments, so EventArgs.Empty is enough.
        Topology_Changed(cb, EventArgs.Empty)
    End Sub

    Private Sub FwVersion2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'Parameter on Firmware version window. If parameter = 0, normal operation
        'if Parameter = 1 display an information message the first time unit is selected
        'if Parameter = 2 put up a modal message each time the firmware version is read from unit
        If ShowVersionChange And (FwVersion2.Text <> "") And (FwVersion2.Text <> "-") Then
            ' Empty text and "-" are skipped, so placeholder readings never reach FwVersion; "And"
            ' evaluates all three tests, but none of them has side effects.
            FwVersion(FwVersion2.Text)
        End If
    End Sub

#End Region

#Region " MAC Address Groups "


    Private Sub MacTabConfigure()
        ' The static allowed-MAC controls are set up before the dynamic table layout; both read
        ' Unit.Version, so a unit must be attached.
        StaticMacTabConfigure()
        MacEntriesConfigure()
    End Sub

    Private Sub MacTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim t As TabPage
        Try
            ' The sub-tab index is added to a main-tab index below to find the data collection
            ' this page uses.
            Dim tpnum As Object = MacTabControl.SelectedIndex
            t = MacTabControl.TabPages.Item(tpnum)
            ' The page stays hidden while the wait cursor shows, and it is made visible again on
            ' both the normal path and the error path.
            t.Visible = False
            Me.Cursor = Cursors.WaitCursor
            'Clear all selections on change of tab
            ValrevexGbeMacAllowed1.SelectedIndex = -1
            ValrevexGbeMacAllowed2.SelectedIndex = -1
            ValrevexGbeMacAllowed3.SelectedIndex = -1
            ValrevexGbeMacAllowed4.SelectedIndex = -1
            ValrevexGbeMacAllowed5.SelectedIndex = -1
            ValrevexGbeMacAllowed6.SelectedIndex = -1
            ValrevexGbeMacAllowed7.SelectedIndex = -1
            ValrevexGbeMacAllowed8.SelectedIndex = -1
            ' Below firmware 64 the collection index is the MAC tab's position plus the sub-tab
            ' position; from 64 up it is one more. With TabMacTable at 3 and sub-tab 1, that gives
            ' 4 or 5.
            If Unit.Version < 64 Then
                SelectedCollectionIndex = MainTabControl.TabPages.IndexOf(TabMacTable) + tpnum
            Else
                SelectedCollectionIndex = MainTabControl.TabPages.IndexOf(TabMacTable) + tpnum + 1
            End If

            Me.Cursor = Cursors.Default
            t.Visible = True
            lblHelp.Text = ""          'clear help text on tab change

        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ' t is still Nothing if the failure came before the tab page was fetched, hence the
            ' check.
            If t IsNot Nothing Then t.Visible = True
            TransferError(ex, "MacTab Changed")
        End Try
    End Sub

    Private Sub MacEntriesConfigure()
        ' The table gets the firmware version before the layout below changes, so it can adapt its
        ' own columns.
        ValrevexGbeMacTable1.FirmwareVersion = Unit.Version
        Select Case Unit.Version
            ' Older firmware has no QVLAN filter, so its controls are hidden and the clear button,
            ' PVID box and table move up and left into the freed space.
            Case Is < 64
                clrMacTbl.Top = 100 'move things up vertically
                FilterByQvlan.Visible = False
                lblQvidSelect.Visible = False
                QvidSelect.Visible = False
                clrQvlan.Visible = False
                PvLanSelect.Top = 74
                PvLanSelect.Left = 8 'move the pvid box over
                ValrevexGbeMacTable1.Left = 100 'move the table over
            ' This branch only restores positions; showing the QVLAN controls again is left to
            ' Dot1QPvlan_Changed and FilterBy_Changed.
            Case Else
                clrMacTbl.Top = 220     'restore vertical position
                PvLanSelect.Top = 49
                PvLanSelect.Left = 72
                ValrevexGbeMacTable1.Left = 164
        End Select

    End Sub

    Private Sub Dot1QPvlan_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim PortId As valrevexLabel = CType(sender, valrevexLabel)
        ' A label with no datapoint name, or no attached unit, means there is no mode to react to.
        If PortId.valrevexDpName Is Nothing Then Return
        If Unit Is Nothing Then Return

        ' The same hide-and-shift rules as in MacEntriesConfigure apply here, so a version change
        ' and a mode change leave the same layout.
        If Unit.Version < 64 Then
            FilterByQvlan.Visible = False
            lblQvidSelect.Visible = False
            QvidSelect.Visible = False
            clrQvlan.Visible = False
            'moves Prev/Next buttons to left
            cmdNext.Left = 509
            cmdPrev.Left = 509
        Else
            ' The table receives the raw mode text; only "Enabled" turns the filter on, and any
            ' other value is handled like disabled.
            ValrevexGbeMacTable1.PvlanMode = PvlanInDot1QMode.Text
            Select Case PvlanInDot1QMode.Text
                Case "Enabled"
                    FilterByQvlan.Visible = True
                    ' The QVID picker and its label follow the checkbox, so they appear only when
                    ' filtering is already checked.
                    lblQvidSelect.Visible = FilterByQvlan.Checked
                    QvidSelect.Visible = FilterByQvlan.Checked
                    ' FilterByQvlan.Visible was just set to True, so this reduces to the checked
                    ' state.
                    clrQvlan.Visible = FilterByQvlan.Visible And FilterByQvlan.Checked
                    'move Prev/Next buttons to right
                    cmdNext.Left = 555
                    cmdPrev.Left = 555
                Case Else
                    FilterByQvlan.Visible = False
                    lblQvidSelect.Visible = False
                    QvidSelect.Visible = False
                    clrQvlan.Visible = False
                    'move Prev/Next buttons to left
                    cmdNext.Left = 509
                    cmdPrev.Left = 509
            End Select
        End If
    End Sub

    Private Sub FilterBy_Changed(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Firmware below 64 has no QVLAN filter, so the checkbox change is ignored.
        If Unit.Version < 64 Then Return

        ' The picker, its label and the clear button all track one value: shown only when the
        ' checkbox is both checked and visible.
        lblQvidSelect.Visible = FilterByQvlan.Checked And FilterByQvlan.Visible
        QvidSelect.Visible = lblQvidSelect.Visible
        clrQvlan.Visible = lblQvidSelect.Visible
    End Sub

    'Movement to higher numbered group
    Private Sub cmdNext_Clicked(ByVal Sender As Object, ByVal e As EventArgs) Handles cmdNext.Click
        ' m_Mac_Grp runs from 0 to 7, and at 7 there is nothing higher.
        If m_Mac_Grp < 7 Then
            m_Mac_Grp = m_Mac_Grp + 1
            'reset collection for next 8 entries
            ValrevexGbeMacTable1.valrevexGrpIndex = 57 + PvLanSelect.Tag + (m_Mac_Grp \ 2)
            ValrevexGbeMacTable1.SubGroup = m_Mac_Grp
            'get collection
            If (m_Mac_Grp And 1) = 0 Then
                If Unit.Version < 64 Then
                    ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable), False)
                Else
                    ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable) + 1, False)
                End If
            End If
            ' Leaving subgroup 0 makes Prev usable, and reaching 7 disables Next; together these
            ' keep the buttons matched to the 0..7 range.
            If m_Mac_Grp = 1 Then cmdPrev.Enabled = True
            If m_Mac_Grp = 7 Then cmdNext.Enabled = False
        End If
    End Sub

    'This movement to lower groups
    Private Sub cmdPrev_Clicked(ByVal Sender As Object, ByVal e As EventArgs) Handles cmdPrev.Click
        ' At subgroup 0 there is nothing lower.
        If m_Mac_Grp > 0 Then
            m_Mac_Grp = m_Mac_Grp - 1
            'reset collection for prev 8 entries
            ValrevexGbeMacTable1.valrevexGrpIndex = 57 + PvLanSelect.Tag + (m_Mac_Grp \ 2)
            ValrevexGbeMacTable1.SubGroup = m_Mac_Grp
            'get collection
            If (m_Mac_Grp And 1) = 1 Then
                If Unit.Version < 64 Then
                    ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable), False)
                Else
                    ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable) + 1, False)
                End If
            End If
            ' Dropping from 7 to 6 makes Next usable again, and reaching 0 disables Prev.
            If m_Mac_Grp = 6 Then cmdNext.Enabled = True
            If m_Mac_Grp = 0 Then cmdPrev.Enabled = False
        End If
    End Sub

    Private Sub Pvid_TextChanged(ByVal Sender As Object, ByVal e As EventArgs) Handles CurrentPvid.TextChanged
        If Unit Is Nothing Then Return
        ' The text is converted to a whole number; a PVID reading of "3" gives 3.
        Dim slctPort As Integer = CInt(Sender.Text)
        ' A new PVID always restarts paging at subgroup 0, with Prev off and Next on.
        m_Mac_Grp = 0
        cmdNext.Enabled = True
        cmdPrev.Enabled = False

        ' The group index is reset to the bare base of 57, without the PvLanSelect.Tag offset used
        ' when paging.
        ValrevexGbeMacTable1.valrevexGrpIndex = 57
        ValrevexGbeMacTable1.SubGroup = 0
        ' The clear control takes a zero-based index, so PVID 3 resets array entry 2.
        clrMacTbl.valrevexDpArrayIndex = slctPort - 1 'Needed for pvid meter reset
        If Unit.Version < 64 Then
            ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable), False)
        Else
            ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpMacTable) + 1, False)
        End If
    End Sub

    Private Sub UpdateMacView(ByVal sender As valrevexAlert)
        'Control enabling, depending on value of unit mode
        If sender Is alertPdlbrd Then
            ' ValueTag below 4 means text is disabled; each alert only sets the flag when it is
            ' the sender.
            ValrevexGbeMacTable1.valrevexDisableText = (alertPdlbrd.ValueTag(alertPdlbrd.Value) < 4)
        ElseIf sender Is alertModA Then
            ValrevexGbeMacTable1.valrevexDisableText = (alertModA.ValueTag(alertModA.Value) < 4)
        ElseIf sender Is alertModB Then
            ValrevexGbeMacTable1.valrevexDisableText = (alertModB.ValueTag(alertModB.Value) < 4)
        End If
        ' The group box follows the table's current flag, so a sender that is none of the three
        ' alerts still reapplies the last state.
        grbMacTable.Enabled = Not ValrevexGbeMacTable1.valrevexDisableText
    End Sub

    Private Sub UpDown_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.MouseEnter, cmdPrev.MouseEnter
        Dim helpmsg As String
        ' Any other sender clears the help line.
        If sender Is cmdNext Then
            helpmsg = "Click to show next group of MAC addresses"
        ElseIf sender Is cmdPrev Then
            helpmsg = "Click to show previous group of MAC addresses"
        Else
            helpmsg = ""
        End If
        lblHelp.Text = helpmsg
    End Sub

    Private Sub UpDown_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdNext.MouseLeave, cmdPrev.MouseLeave
        lblHelp.Text = ""                       'Erase help text on leave
    End Sub

#End Region

#Region " Dynamic MAC Entries "

    ''' <summary>
    ''' A slot marked for deletion joins the delete list and starts the delete state; unmarking only
    ''' takes it off the list.
    ''' </summary>
    Private Sub MacTable_Click(ByVal idx As Integer, ByVal MacAddr As String, ByVal toDelete As Boolean)
        If toDelete Then
            ValrevexGbeMacDelete1.add(MacAddr)
            Delete_Go()
        Else
            ValrevexGbeMacDelete1.remove(MacAddr)
        End If
    End Sub

    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' Cancel clears the table selection and the delete list, and cancels the delete control's
        ' operation.
        ValrevexGbeMacTable1.ClrSelected()           'Clear slot selection in Mac table
        ValrevexGbeMacDelete1.Cancel()               'Cancel delete operation
        ValrevexGbeMacDelete1.ClearAll()             'Clear all MAC addresses from delete list
    End Sub

    ''' <summary>
    ''' Two modes, chosen by ShowDelete: a popup group shows the pending deletions, or the table
    ''' stays in place with paging disabled. Both set DeleteInProcess and stop double clicks until
    ''' Delete_Done.
    ''' </summary>
    Private Sub Delete_Go()
        If ShowDelete Then                      'Popup MAC Delete screen
            grbMacToDelete.Visible = True
            grbMacToDelete.BringToFront()
            ValrevexGbeMacDelete1.BringToFront()
        Else
            cmdPrev.Enabled = False             'Disable Up/Down buttons here
            cmdNext.Enabled = False
            ValrevexGbeMacTable1.Focus()                         'Set focus to mac table to keep mouse from hitting buttons
        End If
        DeleteInProcess = True                  'Flag to allow cancel delete
        ValrevexGbeMacTable1.ConfigInProgress = True       'Disable Double Click
    End Sub

    ''' <summary>
    ''' Undoes Delete_Go. Paging buttons come back from m_Mac_Grp by the same edge rules as Next and
    ''' Prev, so subgroup 0 leaves Prev off and subgroup 7 leaves Next off.
    ''' </summary>
    Private Sub Delete_Done()
        If ShowDelete Then
            grbMacToDelete.Visible = False
        Else
            cmdPrev.Enabled = (m_Mac_Grp <> 0)  'Enable Up/Down buttons
            cmdNext.Enabled = (m_Mac_Grp <> 7)
        End If
        DeleteInProcess = False                 'Clear flag to allow cancel delete
        ValrevexGbeMacTable1.ClrSelected()
        ValrevexGbeMacTable1.ConfigInProgress = False  'Enable Double Click
    End Sub

    Private Sub Cancel_Delete(ByVal sender As Object, ByVal e As System.EventArgs) Handles grbMacTable.Click
        ' Clicking the MAC table group ends a delete only in inline mode; the popup mode is left
        ' to its own controls.
        If ShowDelete = False And DeleteInProcess Then
            Delete_Done()
        End If
    End Sub

    Private Sub lblAtuEntries_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles lblAtuEntries.MouseDown
        ' Shift with a right click on the entries label flips between popup and inline delete
        ' modes for later deletes.
        If e.Button = MouseButtons.Right And (sender.ModifierKeys And Keys.Shift) = Keys.Shift Then
            ShowDelete = Not ShowDelete
        End If
    End Sub

#End Region

#Region " Configure Allowed MAC Arrays "

    'If PVLan valuechanged event value is 0, set it to "-"
    Private Sub PvlanSelect_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PvLanSelect.ValueChanged
        ' A value of 0 is shown as "-" rather than a number.
        If PvLanSelect.Value = 0 Then PvLanSelect.Text = "-"
    End Sub

    Private Sub StaticMacTabConfigure()
        ' Every port control gets the version, so each can adapt its own layout.
        ValrevexGbeMacAllowed1.FirmwareVersion = Unit.Version        'Set versions for each port where different
        ValrevexGbeMacAllowed2.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed3.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed4.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed5.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed6.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed7.FirmwareVersion = Unit.Version
        ValrevexGbeMacAllowed8.FirmwareVersion = Unit.Version

        Select Case Unit.Version                        'Make adjustments needed by firmware version 63 and earlier
            Case Is < 64
                ' There is no branch for version 64 and up, so this method never widens the edit
                ' box again.
                grbEdit.Width = 230                     'Make mac add entry window narrower to so boxes over go away
        End Select
    End Sub

    ''' <summary>
    ''' Idx is zero-based here (0 is port 1); a negative value is ignored, and a value above 7 falls
    ''' back to the first control.
    ''' </summary>
    Private Sub PortSelect4_PortChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)
        Dim v As valrevexGbeMacAllowed
        If Idx < 0 Then Return      'If selectedport value invalid ignore
        Select Case Idx + 1
            Case 1
                v = ValrevexGbeMacAllowed1
            Case 2
                v = ValrevexGbeMacAllowed2
            Case 3
                v = ValrevexGbeMacAllowed3
            Case 4
                v = ValrevexGbeMacAllowed4
            Case 5
                v = ValrevexGbeMacAllowed5
            Case 6
                v = ValrevexGbeMacAllowed6
            Case 7
                v = ValrevexGbeMacAllowed7
            Case 8
                v = ValrevexGbeMacAllowed8
            Case Else
                v = ValrevexGbeMacAllowed1
        End Select
        v.Visible = True
        v.BringToFront()            'Bring in desired port view to front
        v.SelectedIndex = -1        'Clear any selected MAC address slot
        ' ShowOneOnly hides the seven other port controls, so only the chosen port's list stays on
        ' screen.
        ShowOneOnly(Idx)            'Switch selected control to front and push others to back
        ' The port type label reads the same zero-based entry, and its text later decides whether
        ' MacToAdd stores a QVID.
        PortTypeM.valrevexDpArrayIndex = Idx 'Change Index on port type for Dot1Q display
        ' flipPortb expects a one-based port number, so Idx 2 becomes 3 here and goes back to 2
        ' inside it.
        flipPortb(Idx + 1)
    End Sub

    Private Sub ShowOneOnly(ByVal idx As Integer)
        'Switch selected control to front and push others to back
        'Note: All controls must be the same size to ensure visible controls are not covered by other hidden controls
        '      This way there is no mutli mode flash
        ValrevexGbeMacAllowed1.Visible = (idx = 0)
        ValrevexGbeMacAllowed2.Visible = (idx = 1)
        ValrevexGbeMacAllowed3.Visible = (idx = 2)
        ValrevexGbeMacAllowed4.Visible = (idx = 3)
        ValrevexGbeMacAllowed5.Visible = (idx = 4)
        ValrevexGbeMacAllowed6.Visible = (idx = 5)
        ValrevexGbeMacAllowed7.Visible = (idx = 6)
        ValrevexGbeMacAllowed8.Visible = (idx = 7)
    End Sub

    Private Sub flipPortb(ByVal portnum As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            ' The zero-based port goes into the Tag before the reload, so the collection reset can
            ' read which port to fetch.
            grbAllowedSel.Tag = portnum - 1
            ' The allowed-MAC collection index follows the same +1 rule as the dynamic table: the
            ' MAC tab's position plus tpAllowed's, plus one from firmware 64.
            If Unit.Version < 64 Then
                ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpAllowed), False)
            Else
                ResetCollection(MainTabControl.TabPages.IndexOf(TabMacTable) + MacTabControl.TabPages.IndexOf(tpAllowed) + 1, False)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".flipPortb")
        Finally
            ' The Finally block puts the cursor back whether or not the reload throws.
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub MacAllowedUpdate(ByVal sender As Object)
        Try
            'Select the port whose MAC Address list to process
            Dim SlotView As valrevexGbeMacAllowed
            ' SelectedPort is one-based here (1 to 8), unlike the Idx in PortSelect4_PortChanged;
            ' anything else uses the first port's control.
            Select Case PortSelect4.SelectedPort
                Case 1
                    SlotView = ValrevexGbeMacAllowed1
                Case 2
                    SlotView = ValrevexGbeMacAllowed2
                Case 3
                    SlotView = ValrevexGbeMacAllowed3
                Case 4
                    SlotView = ValrevexGbeMacAllowed4
                Case 5
                    SlotView = ValrevexGbeMacAllowed5
                Case 6
                    SlotView = ValrevexGbeMacAllowed6
                Case 7
                    SlotView = ValrevexGbeMacAllowed7
                Case 8
                    SlotView = ValrevexGbeMacAllowed8
                Case Else
                    SlotView = ValrevexGbeMacAllowed1
            End Select

            'Configure dynamic mac aging view
            If sender Is alertPdlbrd Then
                ' The same ValueTag-below-4 rule as UpdateMacView, applied to the selected port's
                ' list and the grbAllowed box.
                SlotView.valrevexDisableText = (alertPdlbrd.ValueTag(alertPdlbrd.Value) < 4)
            ElseIf sender Is alertModA Then
                SlotView.valrevexDisableText = (alertModA.ValueTag(alertModA.Value) < 4)
            ElseIf sender Is alertModB Then
                SlotView.valrevexDisableText = (alertModB.ValueTag(alertModB.Value) < 4)
            End If
            grbAllowed.Enabled = Not SlotView.valrevexDisableText
        Catch
            'Ignore starup shutdown errors
        End Try
    End Sub

    'Select EDIT of next free slot
    Private Sub cmdAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' The add box opens even with no free slot; the full-table check happens later in
        ' MacToAdd.
        Try
            Dim SlotView As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    SlotView = ValrevexGbeMacAllowed1
                Case 2
                    SlotView = ValrevexGbeMacAllowed2
                Case 3
                    SlotView = ValrevexGbeMacAllowed3
                Case 4
                    SlotView = ValrevexGbeMacAllowed4
                Case 5
                    SlotView = ValrevexGbeMacAllowed5
                Case 6
                    SlotView = ValrevexGbeMacAllowed6
                Case 7
                    SlotView = ValrevexGbeMacAllowed7
                Case 8
                    SlotView = ValrevexGbeMacAllowed8
                Case Else
                    SlotView = ValrevexGbeMacAllowed1
            End Select

            'Select destination slot
            If SlotView.SelectedIndex = -1 Then
                SlotView.SelectedIndex = FirstFreeSlot()
            End If

            ' Each add starts from a zeroed address and QVID 1, so nothing from a previous edit
            ' carries over.
            GbeAddressToAdd1.SelectedMacAddress = "00:00:00:00:00:00"
            GbeAddressToAdd1.SelectedQvid = 1
            ' With EditMode False, MacToAdd writes into FirstFreeSlot rather than into the
            ' selected slot.
            GbeAddressToAdd1.EditMode = False

            'Set Edit Box Visibility
            grbEdit.Visible = True
            grbEdit.BringToFront()
            GbeAddressToAdd1.FirstField()
        Catch ex As Exception
            MsgBox("Add")
        End Try
    End Sub

    'Selected MAC Address is still available, edit only
    Private Sub cmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.Click
        Try
            Dim SlotView As valrevexGbeMacAllowed
            Select Case PortSelect4.SelectedPort
                Case 1
                    SlotView = ValrevexGbeMacAllowed1
                Case 2
                    SlotView = ValrevexGbeMacAllowed2
                Case 3
                    SlotView = ValrevexGbeMacAllowed3
                Case 4
                    SlotView = ValrevexGbeMacAllowed4
                Case 5
                    SlotView = ValrevexGbeMacAllowed5
                Case 6
                    SlotView = ValrevexGbeMacAllowed6
                Case 7
                    SlotView = ValrevexGbeMacAllowed7
                Case 8
                    SlotView = ValrevexGbeMacAllowed8
                Case Else
                    SlotView = ValrevexGbeMacAllowed1
            End Select

            'Find selected slot to edit mac address recovery
            Dim idx As Integer = SlotView.SelectedIndex
            ' Editing needs a selected slot, and a selection of -1 only shows a warning.
            If idx > -1 Then
                GbeAddressToAdd1.SelectedMacAddress = SlotView.MacEntry(idx)
                Try
                    ' If the QVID cannot be read for this slot, the box falls back to 1 so the
                    ' edit can still open.
                    GbeAddressToAdd1.SelectedQvid = SlotView.QvidEntry(idx)
                Catch ex As Exception
                    GbeAddressToAdd1.SelectedQvid = 1
                End Try
                'Set Edit Box Visibility
                GbeAddressToAdd1.EditMode = True
                grbEdit.Visible = True
                grbEdit.BringToFront()
                GbeAddressToAdd1.FirstField()
            Else
                MsgBox("Select destination slot to edit", vbOKOnly, "Warning")
            End If
        Catch ex As Exception
            MsgBox("Edit")
            TransferError(ex, Me.Name & ".EditClick")
        End Try
    End Sub

    'Delete the selected MAC address only if present
    Private Sub cmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.Click

        'Find selected slot to delete mac address
        Dim SlotView As valrevexGbeMacAllowed
        Select Case PortSelect4.SelectedPort
            Case 1
                SlotView = ValrevexGbeMacAllowed1
            Case 2
                SlotView = ValrevexGbeMacAllowed2
            Case 3
                SlotView = ValrevexGbeMacAllowed3
            Case 4
                SlotView = ValrevexGbeMacAllowed4
            Case 5
                SlotView = ValrevexGbeMacAllowed5
            Case 6
                SlotView = ValrevexGbeMacAllowed6
            Case 7
                SlotView = ValrevexGbeMacAllowed7
            Case 8
                SlotView = ValrevexGbeMacAllowed8
            Case Else
                SlotView = ValrevexGbeMacAllowed1
        End Select

        ' Deletion happens with no confirmation: the selected slot's MAC and QVID are both set to
        ' "-".
        Dim idx As Integer = SlotView.SelectedIndex
        If idx > -1 Then                    'Mark slot for delete
            SlotView.MacEntry(idx) = "-"
            SlotView.QvidEntry(idx) = "-"
        Else
            MsgBox("Select MAC address to delete", vbOKOnly, "Warning")
        End If
    End Sub

    Private Sub GbeAddressToAdd1_OnAddCancelled() Handles GbeAddressToAdd1.OnAddCancelled
        'Clear all selections on exit from edit
        ValrevexGbeMacAllowed1.SelectedIndex = -1
        ValrevexGbeMacAllowed2.SelectedIndex = -1
        ValrevexGbeMacAllowed3.SelectedIndex = -1
        ValrevexGbeMacAllowed4.SelectedIndex = -1
        ValrevexGbeMacAllowed5.SelectedIndex = -1
        ValrevexGbeMacAllowed6.SelectedIndex = -1
        ValrevexGbeMacAllowed7.SelectedIndex = -1
        ValrevexGbeMacAllowed8.SelectedIndex = -1
    End Sub

    ''' <summary>
    ''' Commits the edit box into the shown port's list. Edit mode writes over the selected slot,
    ''' and add mode takes the first free slot; a slot of -1 stops with a message. A broadcast
    ''' address is refused in any case. An add into a non-empty table is refused when the address
    ''' and QVID already exist. Every path except the -1 return then clears the selection, redraws
    ''' the list and closes the box.
    ''' </summary>
    Private Sub MacToAdd(ByVal NewAddr As String, ByVal newVid As Integer) Handles GbeAddressToAdd1.OnValueChange
        Dim SlotView As valrevexGbeMacAllowed
        Select Case PortSelect4.SelectedPort
            Case 1
                SlotView = ValrevexGbeMacAllowed1
            Case 2
                SlotView = ValrevexGbeMacAllowed2
            Case 3
                SlotView = ValrevexGbeMacAllowed3
            Case 4
                SlotView = ValrevexGbeMacAllowed4
            Case 5
                SlotView = ValrevexGbeMacAllowed5
            Case 6
                SlotView = ValrevexGbeMacAllowed6
            Case 7
                SlotView = ValrevexGbeMacAllowed7
            Case 8
                SlotView = ValrevexGbeMacAllowed8
            Case Else
                SlotView = ValrevexGbeMacAllowed1
        End Select

        Dim idx As Integer
        ' Add mode and edit mode each choose their own target slot, and either choice can come
        ' back as -1.
        If GbeAddressToAdd1.EditMode Then                           'If edit mode, select and conditionally replace MAC address from current selected index
            idx = SlotView.SelectedIndex
        Else
            idx = FirstFreeSlot()                                   'Obtain next free slot number
        End If
        ' In edit mode -1 means nothing is selected; in add mode it means no free slot is left, so
        ' the table is full.
        If idx = -1 Then
            If GbeAddressToAdd1.EditMode Then
                MsgBox("Select destination slot to edit", vbOKOnly, "Warning")
            Else
                MsgBox("Allowed MAC address table is full." & vbCrLf & "Please delete one or more MAC addresses and retry add operation.", vbOKOnly, "Warning")
            End If
            Return
        ElseIf NewAddr.ToUpper = "FF:FF:FF:FF:FF:FF" Then
            MsgBox("Broadcast address is not allowed for this port", vbOKOnly, "Warning")
        ElseIf SlotView.NumSlotsUsed > 0 Then                       'Check for duplicates in non empty table
            If Not GbeAddressToAdd1.EditMode And SlotView.CheckDuplicate(NewAddr.ToUpper, newVid) Then
                MsgBox("That address is already allowed for this port", vbOKOnly, "Warning")
            Else
                SlotView.MacEntry(idx) = NewAddr.ToUpper            'Add new MAC address to table
                ' A QVID is stored only from firmware 64 and only when the port type text contains
                ' "Q"; otherwise the slot's existing QVID is left as it is.
                If Unit.Version > 63 And PortTypeM.Text.Contains("Q") Then
                    SlotView.QvidEntry(idx) = GbeAddressToAdd1.SelectedQvid        'Add new Qvlan ID to table
                End If
            End If
        Else                                                        'Just do it
            SlotView.MacEntry(idx) = NewAddr.ToUpper
            If Unit.Version > 63 And PortTypeM.Text.Contains("Q") Then
                SlotView.QvidEntry(idx) = GbeAddressToAdd1.SelectedQvid
            End If
        End If

        ' The selection is cleared after the write, so the next Add starts again from the first
        ' free slot.
        SlotView.SelectedIndex = -1
        SlotView.Refresh()
        grbEdit.Visible = False
        grbEdit.SendToBack()
    End Sub

#End Region

#End Region

End Class
