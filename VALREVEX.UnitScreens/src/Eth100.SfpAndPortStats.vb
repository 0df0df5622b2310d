' Handles port selection for the Eth100 unit screen's Port Details and Port Stats tabs, and shows
' SFP status and per-port help text. When a port radio button becomes checked, the matching flip
' routine re-points the data-bound controls in each group box to that port's index. It then clears
' the displayed values and calls ResetCollection for the tab. On the stats tab, ConfigStatsDisplay
' then enables or greys each counter from the board-type and module-type alert tags. SFP status
' alerts arrive through OnSfpStatusChanged, which routes by the selected tab: on the stats tab,
' UpdatePtStatOnPortAssigned enables or disables a port's button and may check a different one,
' which in turn runs FlipPort.
Imports VALREVEX.Defs

Partial Public Class Eth100
    Inherits UnitBaseControl

#Region "Port Details Events and Methods"

    ''' <summary>
    ''' Acts only when Port8a becomes checked, not when it is unchecked. It re-points the detail
    ''' controls to port 8, runs CheckPorts over the range 8 to 8, and resets the details tab's
    ''' collection. Errors are swallowed.
    ''' </summary>
    Private Sub Port8a_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Port8a.Checked Then
                FlipPortForPtDetails(8)
                CheckPorts(8, 8)
                ResetCollection(MainTabControl.TabPages.IndexOf(TabDetails), False)
                ' LinkStatus gets its disabled back colour when the port 8 alarm-enabled alert
                ' converts to False.
                LinkStatus.valrevexDisableBackColor = Not CBool(alertsAlarmEnabled(8).Value)
            End If
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' Returns True when no details radio button from index 1 up to the array's upper bound is
    ''' checked; index 0 is never examined. On an exception it reports the error and returns True.
    ''' </summary>
    Private Function NoneCheckedForPtDetails() As Boolean
        Try
            Dim i As Integer
            For i = 1 To PortDetailsRadioButtons.GetUpperBound(0)
                If PortDetailsRadioButtons(i).Checked Then Return False
            Next i
            Return True

        Catch ex As Exception
            TransferError(ex, Me.Name & ".NoneCheckeda")
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Each display is cleared only if it is currently enabled, so disabled displays keep whatever
    ''' they last showed.
    ''' </summary>
    Private Sub ResetDetails()
        If LinkStatus.Enabled Then LinkStatus.Reset()
        If RateSelected.Enabled Then RateSelected.Reset()
        If MdiSelected.Enabled Then MdiSelected.Reset()
        If ValrevexSfpStatus1.Enabled Then ValrevexSfpStatus1.SfpClear()
        If ValrevexQvLanMembers1.Enabled Then ValrevexQvLanMembers1.ClearMembers()
    End Sub

    ''' <summary>
    ''' Sets the wait cursor, re-points every details control to the port, then clears and reloads.
    ''' The Finally block restores the cursor even when an error is swallowed.
    ''' </summary>
    Private Sub FlipPortForPtDetails(ByVal portnum As Integer)
        Try

            Cursor = Cursors.WaitCursor
            changeIdxa(grbPortConfig, portnum)
            changeIdxa(grbRateLimit, portnum)
            changeIdxa(grbPriorityAlg, portnum)
            changeIdxa(grbPortStatus, portnum)

            ' The QvLan member list and its clear control use group index portnum + 20, and the
            ' SFP status uses portnum + 30, so port 3 gives 23 and 33. QvFilter takes the raw port
            ' number as its array index.
            ValrevexQvLanMembers1.valrevexGrpIndex = portnum + 20
            QvFilter.valrevexDpArrayIndex = portnum
            clrQvMembers.valrevexGrpIndex = portnum + 20
            ValrevexSfpStatus1.valrevexGrpIndex = portnum + 30
            ' Clearing runs after every index is changed and before ResetCollection, so the
            ' previous port's values are not left showing.
            ResetDetails()
            ResetCollection(MainTabControl.TabPages.IndexOf(TabDetails), False)
        Catch
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Walks only the direct children of the group box, with no recursion into nested containers.
    ''' It sets the data-point array index on the four recognised control types and ignores all
    ''' others. The port-line control takes a Short, so idx is converted with CShort; a value out of
    ''' Short range throws and is reported through TransferError.
    ''' </summary>
    Private Sub changeIdxa(ByVal mygrpbox As Control, ByVal idx As Integer)
        Try
            Dim ctl As Control
            For Each ctl In mygrpbox.Controls
                If TypeOf ctl Is valrevexLabel Then
                    Dim dtp As valrevexLabel = CType(ctl, valrevexLabel)
                    dtp.valrevexDpArrayIndex = idx
                ElseIf TypeOf ctl Is valrevexHeader Then
                    Dim dtp As valrevexHeader = CType(ctl, valrevexHeader)
                    dtp.valrevexDpArrayIndex = idx
                ElseIf TypeOf ctl Is valrevexComboBox Then
                    Dim dtp As valrevexComboBox = CType(ctl, valrevexComboBox)
                    dtp.valrevexDpArrayIndex = idx
                ElseIf TypeOf ctl Is valrevexEt100EthPortLine Then
                    Dim dtp As valrevexEt100EthPortLine = CType(ctl, valrevexEt100EthPortLine)
                    dtp.dpArrayIndex = CShort(idx)
                End If
            Next ctl
        Catch ex As Exception
            TransferError(ex, Me.Name & ".changeIdxa")
        End Try
    End Sub

    ''' <summary>
    ''' Alert callback where Index is the port number. It does nothing while Unit is Nothing. On the
    ''' details tab it passes only positive indexes to CheckPorts; on the stats tab it calls
    ''' UpdatePtStatOnPortAssigned, which also ignores indexes of 0 or less. The properties and
    ''' QvLan tabs take no action.
    ''' </summary>
    Private Sub OnSfpStatusChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case MainTabControl.SelectedIndex
                Case PortTabNumbers.PortDetails
                    If Index > 0 Then CheckPorts(Index, Index)
                Case PortTabNumbers.PortStats
                    UpdatePtStatOnPortAssigned(Index)
                Case PortTabNumbers.PortProperties
                Case PortTabNumbers.PortQvLan
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSfpStatusChanged")
        End Try
    End Sub

    ''' <summary>
    ''' With show True, the SFP tag for the port drives the flags: tag 1 sets missing, tag 2 sets
    ''' dead, and any other tag clears both. With show False, the text is disabled and both flags
    ''' are cleared.
    ''' </summary>
    Private Sub DisplaySfp(ByVal show As Boolean, ByVal pIndex As Integer)
        Try
            If show Then
                ValrevexSfpStatus1.valrevexDisableText = False
                Dim sfptag As Integer = alertsSftStatus(pIndex).ValueTag(alertsSftStatus(pIndex).Value)
                ValrevexSfpStatus1.SfpMissing = (sfptag = 1)
                ValrevexSfpStatus1.SfpDead = (sfptag = 2)
                Exit Sub
            End If
            ValrevexSfpStatus1.valrevexDisableText = True
            ValrevexSfpStatus1.SfpMissing = False
            ValrevexSfpStatus1.SfpDead = False
        Catch
        End Try
    End Sub

#End Region

#Region "Port Properties Events and Methods"
    ''' <summary>
    ''' The entry count is shown yellow on red when it parses to more than 63, so 64 is flagged and
    ''' 63 is not. Empty text and a lone "-" are not parsed. Other text that CInt cannot convert
    ''' throws, and the swallowed exception leaves the colours as they were.
    ''' </summary>
    Private Sub VtuEntries_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles VtuEntries.TextChanged
        Try
            If VtuEntries.Text <> "" AndAlso VtuEntries.Text <> "-" AndAlso CInt(VtuEntries.Text) > 63 Then
                VtuEntries.BackColor = Color.Red
                VtuEntries.ForeColor = Color.Yellow
            Else
                VtuEntries.BackColor = SystemColors.Control
                VtuEntries.ForeColor = Color.Black
            End If
        Catch
        End Try
    End Sub

#Region "Port A button"
    ''' <summary>
    ''' Each MouseEnter handler puts a description of the hovered port button into lblHelp;
    ''' Porta_MouseLeave empties it again.
    ''' </summary>
    Private Sub Port0a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port0a.MouseEnter
        Try
            lblHelp.Text = "Display main Unit Ethernet port details"
        Catch
        End Try
    End Sub
    Private Sub Port1a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port1a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #1 details"
        Catch
        End Try
    End Sub
    Private Sub Port2a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port2a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #2 details"
        Catch
        End Try
    End Sub
    Private Sub Port3a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port3a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #3 details"
        Catch
        End Try
    End Sub
    Private Sub Port4a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port4a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #4 details"
        Catch
        End Try
    End Sub
    Private Sub Port5a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port5a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #5 details"
        Catch
        End Try
    End Sub
    Private Sub Port6a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port6a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #6 details"
        Catch
        End Try
    End Sub
    Private Sub Port7a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port7a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #7 details"
        Catch
        End Try
    End Sub
    Private Sub Port8a_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port8a.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #8 details"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The Handles clause wires this handler to Port1a.MouseLeave.
    ''' </summary>
    Private Sub Porta_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Port1a.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub
#End Region

#End Region

#Region "Port Stats Events and Methods"
    ''' <summary>
    ''' Exits early until the board-type alert has a value. Board tag 3 shows the port selector and
    ''' Multi. If no stats button is checked, it checks the first enabled one from index 1 upward,
    ''' and falls back to Port0 when none is enabled. For any other board tag, Port0 is checked
    ''' directly. Each check raises a CheckedChanged handler that runs FlipPort.
    ''' </summary>
    Private Sub UpdatePortStatsView()
        Try
            If alertPdlbrd.Value Is Nothing Then Exit Sub
            Dim isSwitch As Boolean = (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3)
            grbPortSel.Visible = isSwitch
            Multi.Visible = isSwitch
            Port0.Enabled = True
            Dim isChecked As Boolean = Not NoneChecked()
            If isSwitch Then
                If Not isChecked Then
                    Dim i As Integer
                    For i = 1 To PortStatRadioButtons.GetUpperBound(0)
                        If PortStatRadioButtons(i).Enabled Then
                            PortStatRadioButtons(i).Checked = True
                            isChecked = True
                            Exit For
                        End If
                    Next i
                End If
                If Not isChecked Then Port0.Checked = True
            Else
                Port0.Checked = True
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Skips the port until its SFP alert has a value. The button is enabled only when the port is
    ''' assigned and the SFP tag is above 2, since tags 1 and 2 mean missing and dead in DisplaySfp.
    ''' Example: index 4, assigned, tag 3 enables button 4, and if nothing was checked it becomes
    ''' checked, which runs FlipPort(4).
    ''' </summary>
    Private Sub UpdatePtStatOnPortAssigned(ByVal index As Integer)
        Try
            If index <= 0 Then Exit Sub
            If alertsSftStatus(index).Value Is Nothing Then Exit Sub
            'means not updated yet
            Dim enbChecked As Boolean = CBool(alertsPortAssigned(index).Value) And (alertsSftStatus(index).ValueTag(alertsSftStatus(index).Value) > 2)
            PortStatRadioButtons(index).Enabled = enbChecked
            ' Computed before any unchecking below, so it reflects the state on entry.
            Dim unChecked As Boolean = NoneChecked()
            If PortStatRadioButtons(index).Enabled Then
                If unChecked Then PortStatRadioButtons(index).Checked = True
            Else
                ' When a disabled button was the checked one, it is unchecked and the first
                ' enabled button is chosen instead. Nothing is changed if another button is
                ' already checked.
                If PortStatRadioButtons(index).Checked Then
                    PortStatRadioButtons(index).Checked = False
                    RefreshStButtons()
                Else
                    If unChecked Then RefreshStButtons()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdatePtStatOnPortAssigned")
        End Try
    End Sub

    ''' <summary>
    ''' Checks the first enabled button, scanning from index 0. If none is enabled, nothing is
    ''' checked and the stats view keeps its current port.
    ''' </summary>
    Private Sub RefreshStButtons()
        Dim i As Integer
        For i = 0 To PortStatRadioButtons.GetUpperBound(0)
            If PortStatRadioButtons(i).Enabled Then
                PortStatRadioButtons(i).Checked = True
                Exit For
            End If
        Next i
    End Sub

    ''' <summary>
    ''' Scans the whole array from index 0, then tests Port10 on its own. On an exception it reports
    ''' the error and returns True, which lets callers pick a default button.
    ''' </summary>
    Private Function NoneChecked() As Boolean
        Try
            Dim i As Integer
            For i = 0 To PortStatRadioButtons.GetUpperBound(0)
                If PortStatRadioButtons(i).Checked Then Return False
            Next i
            If Port10.Checked Then Return False
            Return True

        Catch ex As Exception
            TransferError(ex, Me.Name & ".NoneChecked")
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Radio buttons raise CheckedChanged on the button being unchecked as well, so each handler
    ''' returns unless its button is now checked. Port10 maps to port number 10, the uplink.
    ''' </summary>
    Private Sub Port0_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port0.CheckedChanged
        Try
            If Not Port0.Checked Then Return
            FlipPort(0)
        Catch
        End Try
    End Sub
    Private Sub Port1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port1.CheckedChanged
        Try
            If Not Port1.Checked Then Return
            FlipPort(1)
        Catch
        End Try
    End Sub
    Private Sub Port2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port2.CheckedChanged
        Try
            If Not Port2.Checked Then Return
            FlipPort(2)
        Catch
        End Try
    End Sub
    Private Sub Port3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port3.CheckedChanged
        Try
            If Not Port3.Checked Then Return
            FlipPort(3)
        Catch
        End Try
    End Sub
    Private Sub Port4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port4.CheckedChanged
        Try
            If Not Port4.Checked Then Return
            FlipPort(4)
        Catch
        End Try
    End Sub
    Private Sub Port5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port5.CheckedChanged
        Try
            If Not Port5.Checked Then Return
            FlipPort(5)
        Catch
        End Try
    End Sub
    Private Sub Port6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port6.CheckedChanged
        Try
            If Not Port6.Checked Then Return
            FlipPort(6)
        Catch
        End Try
    End Sub
    Private Sub Port7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port7.CheckedChanged
        Try
            If Not Port7.Checked Then Return
            FlipPort(7)
        Catch
        End Try
    End Sub
    Private Sub Port8_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port8.CheckedChanged
        Try
            If Not Port8.Checked Then Return
            FlipPort(8)
        Catch
        End Try
    End Sub
    Private Sub Port10_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Port10.CheckedChanged
        Try
            If Not Port10.Checked Then Return
            FlipPort(10)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds the caption prefix: 0 gives Port0's text plus " port", 10 gives "Uplink ", and any
    ''' other number n gives "Port n". For example, 3 gives "Port 3 Input Frame Stats". After
    ''' re-pointing all four groups, it clears the counters, reloads the stats tab's collection,
    ''' then applies per-port enabling.
    ''' </summary>
    Private Sub FlipPort(ByVal portnum As Integer)
        Try

            Cursor = Cursors.WaitCursor
            Dim pName As String = ""
            If portnum = 0 Then
                pName = Port0.Text & " port"
            ElseIf portnum = 10 Then
                pName = "Uplink "
            Else
                pName = "Port " & portnum.ToString
            End If
            grbStatsIn0.Text = pName & " Input Frame Stats"
            changeIdx(grbStatsIn0, portnum)
            grbStatsOut0.Text = pName & " Output Frame Stats"
            changeIdx(grbStatsOut0, portnum)
            grbFrameCounts0.Text = pName & " Errored Frame Counts"
            changeIdx(grbFrameCounts0, portnum)
            changeIdx(grbPortConfig01, portnum)
            ResetStats()
            ResetCollection(MainTabControl.TabPages.IndexOf(TabPortStats), False)
            ConfigStatsDisplay(portnum)
        Catch
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The group index is the port plus 6, except that port 10 first maps to 34. So port 0 gives 6,
    ''' port 3 gives 9, and the uplink gives 40. There is no Try here, so errors propagate to
    ''' FlipPort, which swallows them.
    ''' </summary>
    Private Sub changeIdx(ByVal mygrpbox As Control, ByVal idx As Integer)
        Dim vlIdx As Integer
        If idx = 10 Then vlIdx = 34 Else vlIdx = idx
        For Each ctl As Control In mygrpbox.Controls
            If TypeOf ctl Is valrevexLabel Then
                Dim dtp As valrevexLabel = CType(ctl, valrevexLabel)
                dtp.valrevexGrpIndex = vlIdx + 6
            ElseIf TypeOf ctl Is valrevexHeader Then
                Dim dtp As valrevexHeader = CType(ctl, valrevexHeader)
                dtp.valrevexGrpIndex = vlIdx + 6
            ElseIf TypeOf ctl Is valrevexCheckBox Then
                Dim dtp As valrevexCheckBox = CType(ctl, valrevexCheckBox)
                ' A checkbox is left untouched while the flash version is unknown; Continue For
                ' skips only that control.
                If alertFlshVer.Value Is Nothing Then Continue For
                ' For a flash version above 4, checkboxes follow the same group index as the
                ' labels with array index 0. For older versions, port 0 uses group 18 with index
                ' 0, and every other port uses group 19 with the port (34 for the uplink) as the
                ' array index.
                If Convert.ToInt32(alertFlshVer.Value) > 4 Then
                    dtp.valrevexGrpIndex = vlIdx + 6
                    dtp.valrevexDpArrayIndex = 0
                Else
                    If vlIdx = 0 Then
                        dtp.valrevexGrpIndex = 18
                        dtp.valrevexDpArrayIndex = 0
                    Else
                        dtp.valrevexGrpIndex = 19
                        dtp.valrevexDpArrayIndex = vlIdx
                    End If
                End If
            End If
        Next ctl
    End Sub

    ''' <summary>
    ''' Clears every counter display so values from the previously selected port do not remain on
    ''' screen.
    ''' </summary>
    Private Sub ResetStats()
        LongPkts0.Reset()
        ShortPkts0.Reset()
        FcsErrors0.Reset()
        Fragments0.Reset()
        AlignmentErrors0.Reset()
        Jabber0.Reset()
        Collisions0.Reset()
        LateCollisions0.Reset()
        ExtCollisions0.Reset()
        PktsIn0.Reset()
        BroadcastIn0.Reset()
        MulticastIn0.Reset()
        DiscardsIn0.Reset()
        Octet64In0.Reset()
        Octet127In0.Reset()
        Octet255In0.Reset()
        Octet511In0.Reset()
        Octet1023In0.Reset()
        OctetMaxIn0.Reset()
        OctetsIn0.Reset()
        PktsOut0.Reset()
        BroadcastOut0.Reset()
        MulticastOut0.Reset()
        DiscardsOut0.Reset()
        Octet64Out0.Reset()
        Octet127Out0.Reset()
        Octet255Out0.Reset()
        Octet511Out0.Reset()
        Octet1023Out0.Reset()
        OctetMaxOut0.Reset()
        OctetsOut0.Reset()
    End Sub

    ''' <summary>
    ''' Exits while the board tag is unknown. isSwitch means port 0 with board tag 3, and
    ''' isFromSwitch means port 0 with a tag above 3. wanl covers ports 1 to 10, so it includes the
    ''' uplink.
    ''' </summary>
    Private Sub ConfigStatsDisplay(ByVal portnum As Integer)
        Try
            If alertPdlbrd.Value Is Nothing Then Exit Sub
            Dim isFromSwitch As Boolean = ((portnum = 0) And (alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3))
            Dim isSwitch As Boolean = ((portnum = 0) And (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3))
            Dim uplnk As Boolean = (portnum = 10)
            Dim wanl As Boolean = ((portnum > 0) And (portnum < 11))
            ' endis starts from board tag 3 and is kept only for ports 9 and 10. Port 0 forces it
            ' False. Ports 1 to 4 use the module A tag, and ports 5 to 8 use the module B tag:
            ' tags 6 and 9 set it for all four ports, and tag 7 only for the module's first two (1
            ' and 2, or 5 and 6).
            Dim endis As Boolean = (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3)
            If portnum = 0 Then
                endis = False
            ElseIf portnum < 5 Then
                Dim modtp As Integer = alertModA.ValueTag(alertModA.Value)
                endis = ((modtp = 6) Or (modtp = 9) Or ((modtp = 7) And ((portnum = 1) Or (portnum = 2))))
            ElseIf portnum < 9 Then
                Dim modtp As Integer = alertModB.ValueTag(alertModB.Value)
                endis = ((modtp = 6) Or (modtp = 9) Or ((modtp = 7) And ((portnum = 5) Or (portnum = 6))))
            End If

            'packets in
            lblPktsIn0.Enabled = (isSwitch Or uplnk Or isFromSwitch Or wanl)
            lblBroadcastIn0.Enabled = lblPktsIn0.Enabled
            lblMulticastIn0.Enabled = lblBroadcastIn0.Enabled
            lblDiscardIn0.Enabled = lblPktsIn0.Enabled
            lblOctet64In0.Enabled = lblBroadcastIn0.Enabled
            lblOctet127In0.Enabled = lblBroadcastIn0.Enabled
            lblOctet255In0.Enabled = lblBroadcastIn0.Enabled
            lblOctet511In0.Enabled = lblBroadcastIn0.Enabled
            lblOctet1023In0.Enabled = lblBroadcastIn0.Enabled
            lblOctetMaxIn0.Enabled = lblBroadcastIn0.Enabled
            lblOctetsIn0.Enabled = lblPktsIn0.Enabled

            'packets out
            lblPktsOut0.Enabled = (isSwitch Or uplnk Or isFromSwitch Or wanl)
            lblBroadcastOut0.Enabled = lblPktsOut0.Enabled
            lblMulticastOut0.Enabled = lblBroadcastOut0.Enabled
            lblDiscardOut0.Enabled = lblBroadcastOut0.Enabled
            lblOctet64Out0.Enabled = lblBroadcastOut0.Enabled
            lblOctet127Out0.Enabled = lblBroadcastOut0.Enabled
            lblOctet255Out0.Enabled = lblBroadcastOut0.Enabled
            lblOctet511Out0.Enabled = lblBroadcastOut0.Enabled
            lblOctet1023Out0.Enabled = lblBroadcastOut0.Enabled
            lblOctetMaxOut0.Enabled = lblBroadcastOut0.Enabled
            lblOctetsOut0.Enabled = lblPktsOut0.Enabled

            'errored frames
            lblCollisions0.Enabled = ((isFromSwitch Or (wanl And (Not endis))))
            lblLateCollisions0.Enabled = lblCollisions0.Enabled
            lblExtCollisions0.Enabled = lblCollisions0.Enabled
            lblFragments0.Enabled = wanl
            lblShortPkts0.Enabled = lblFragments0.Enabled
            lblLongPkts0.Enabled = (wanl Or uplnk Or isFromSwitch Or isSwitch)
            lblFcsErrors0.Enabled = lblLongPkts0.Enabled
            lblAlignmentErrors0.Enabled = lblLongPkts0.Enabled
            lblJabber0.Enabled = lblLongPkts0.Enabled

            'packets in
            PktsIn0.valrevexDisableText = Not lblPktsIn0.Enabled
            BroadcastIn0.valrevexDisableText = Not lblBroadcastIn0.Enabled
            MulticastIn0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            DiscardsIn0.valrevexDisableText = PktsIn0.valrevexDisableText
            Octet64In0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            Octet127In0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            Octet255In0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            Octet511In0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            Octet1023In0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            OctetMaxIn0.valrevexDisableText = BroadcastIn0.valrevexDisableText
            OctetsIn0.valrevexDisableText = PktsIn0.valrevexDisableText

            'packets out
            PktsOut0.valrevexDisableText = Not lblPktsOut0.Enabled
            BroadcastOut0.valrevexDisableText = Not lblBroadcastOut0.Enabled
            MulticastOut0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            DiscardsOut0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            Octet64Out0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            Octet127Out0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            Octet255Out0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            Octet511Out0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            Octet1023Out0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            OctetMaxOut0.valrevexDisableText = BroadcastOut0.valrevexDisableText
            OctetsOut0.valrevexDisableText = PktsOut0.valrevexDisableText

            'errored frames
            Collisions0.valrevexDisableText = Not lblCollisions0.Enabled
            LateCollisions0.valrevexDisableText = Collisions0.valrevexDisableText
            ExtCollisions0.valrevexDisableText = Collisions0.valrevexDisableText
            Fragments0.valrevexDisableText = Not lblFragments0.Enabled
            ShortPkts0.valrevexDisableText = Fragments0.valrevexDisableText
            LongPkts0.valrevexDisableText = Not lblLongPkts0.Enabled
            FcsErrors0.valrevexDisableText = LongPkts0.valrevexDisableText
            AlignmentErrors0.valrevexDisableText = LongPkts0.valrevexDisableText
            Jabber0.valrevexDisableText = LongPkts0.valrevexDisableText
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Board tag 3 selects the WAN switch wording; any other tag selects the main unit wording.
    ''' Exceptions, for example while the board alert has no value, are swallowed and leave the help
    ''' text unchanged.
    ''' </summary>
    Private Sub Port0_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port0.MouseEnter
        Try
            If alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3 Then
                lblHelp.Text = "Display WAN switch drop port statistics. This is the port on the Fast Ethernet Controller (FEC)."
            Else
                lblHelp.Text = "Display main Unit Ethernet drop port statistics. This is the port on the Fast Ethernet Controller (FEC)."
            End If
        Catch
        End Try
    End Sub

#End Region

End Class
