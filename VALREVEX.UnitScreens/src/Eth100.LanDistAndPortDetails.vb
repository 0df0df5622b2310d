' Event handlers and helpers for a unit screen's Ethernet port tabs. They fill the mirror-target
' drop-downs, write hover help into lblHelp, colour the port status boxes by alarm-enable state,
' and decide which port radio buttons on the port details tab are enabled, checked, and shown with
' an SFP or a configuration panel. Alert callbacks dispatch on the selected main tab; on the
' details tab they flow through CheckPorts into UpdatePtDetailsView, which reads the alertPdlbrd,
' alertModA, alertModB and per-port alerts. Checking a port radio button runs its
' PortNa_CheckedChanged handler, and PortDetailsRadioButtonMngHandlers attaches or detaches those
' handlers. Many handlers swallow exceptions silently, while the view helpers report them through
' TransferError.
Imports System.Windows.Forms
Imports ValrevexControls
Imports ValrevexObjects

Partial Public Class Eth100
    Inherits UnitBaseControl


#Region " XCVR Tab "

    ''' <summary>
    ''' Rebuilds the opened combo's list every time it drops down, so the choices always reflect the
    ''' current monitor-mode and VLAN fields. The list is "-" followed by every other port whose
    ''' MonitorMode box is checked and whose VLAN id equals this port's. For example, opening
    ''' MirrorTo3 with VLanId3 = 10, ports 1 and 5 in monitor mode on VLAN 10, and port 2 in monitor
    ''' mode on VLAN 20 gives "-", 1, 5.
    ''' </summary>
    Private Sub MirrorToX_DropDown(ByVal sender As Object, ByVal e As EventArgs) Handles MirrorTo1.DropDown, MirrorTo2.DropDown, MirrorTo3.DropDown, MirrorTo4.DropDown, MirrorTo5.DropDown, MirrorTo6.DropDown, MirrorTo7.DropDown, MirrorTo8.DropDown
        Try
            Dim DisableThis As valrevexComboBox = CType(sender, valrevexComboBox)
            Dim ThisPort As Int32
            Dim ThatMon As Boolean
            Dim ThatVLanId As Int32
            Dim ThisVLanId As Int32
            If sender Is MirrorTo1 Then
                ThisPort = 1
                ' The VLAN text is converted implicitly to Int32. If this port's text is not
                ' numeric, the outer Catch is reached before Items.Clear, so the previous list is
                ' left as it was.
                ThisVLanId = VLanId1.Text
            ElseIf sender Is MirrorTo2 Then
                ThisPort = 2
                ThisVLanId = VLanId2.Text
            ElseIf sender Is MirrorTo3 Then
                ThisPort = 3
                ThisVLanId = VLanId3.Text
            ElseIf sender Is MirrorTo4 Then
                ThisPort = 4
                ThisVLanId = VLanId4.Text
            ElseIf sender Is MirrorTo5 Then
                ThisPort = 5
                ThisVLanId = VLanId5.Text
            ElseIf sender Is MirrorTo6 Then
                ThisPort = 6
                ThisVLanId = VLanId6.Text
            ElseIf sender Is MirrorTo7 Then
                ThisPort = 7
                ThisVLanId = VLanId7.Text
            ElseIf sender Is MirrorTo8 Then
                ThisPort = 8
                ThisVLanId = VLanId8.Text
            End If
            DisableThis.Items.Clear()
            DisableThis.Items.Add("-")
            ' Each candidate port's monitor flag and VLAN id are read inside their own Try. This
            ' keeps one unreadable field from aborting the whole list.
            For tests As Int32 = 1 To 8
                Try
                    Select Case tests
                        Case 1
                            ThatMon = MonitorMode1.Checked
                            ThatVLanId = VLanId1.Text
                        Case 2
                            ThatMon = monitorMode2.Checked
                            ThatVLanId = VLanId2.Text
                        Case 3
                            ThatMon = monitorMode3.Checked
                            ThatVLanId = VLanId3.Text
                        Case 4
                            ThatMon = monitorMode4.Checked
                            ThatVLanId = VLanId4.Text
                        Case 5
                            ThatMon = monitorMode5.Checked
                            ThatVLanId = VLanId5.Text
                        Case 6
                            ThatMon = monitorMode6.Checked
                            ThatVLanId = VLanId6.Text
                        Case 7
                            ThatMon = monitorMode7.Checked
                            ThatVLanId = VLanId7.Text
                        Case 8
                            ThatMon = monitorMode8.Checked
                            ThatVLanId = VLanId8.Text
                    End Select
                Catch
                    ' A candidate whose VLAN text cannot be converted gets -1, so it is listed
                    ' only if this port's own id is also -1. ThatMon was already set for this port
                    ' before the failed conversion.
                    ThatVLanId = -1
                End Try
                ' The port's own number is excluded, so a port is never offered as its own mirror
                ' target.
                If (tests <> ThisPort And ThatMon And ThatVLanId = ThisVLanId) Then
                    DisableThis.Items.Add(tests)
                End If
            Next
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each LanDistN handler passes its own label and Assigned checkbox pair to ShowLanDistHelp.
    ''' Only the control objects differ between the eight handlers.
    ''' </summary>
    Private Sub LanDist1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist1, Assigned1)
        Catch
        End Try
    End Sub

    Private Sub LanDist2_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist2, Assigned2)
        Catch
        End Try
    End Sub

    Private Sub LanDist3_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist3, Assigned3)
        Catch
        End Try
    End Sub

    Private Sub LanDist4_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist4, Assigned4)
        Catch
        End Try
    End Sub

    Private Sub LanDist5_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist5, Assigned5)
        Catch
        End Try
    End Sub

    Private Sub LanDist6_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist6, Assigned6)
        Catch
        End Try
    End Sub

    Private Sub LanDist7_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist7, Assigned7)
        Catch
        End Try
    End Sub

    Private Sub LanDist8_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            lblHelp.Text = ShowLanDistHelp(LanDist8, Assigned8)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds the hover text for a LAN distance label. The result is "Disabled" only when the
    ''' label's disable-text flag is set and its Assigned box is checked; in every other case a
    ''' fibre description is added to whatever lblHelp currently shows.
    ''' </summary>
    Private Function ShowLanDistHelp(ByVal LanDist As valrevexLabel, ByVal Assigned As valrevexCheckBox) As String
        Try
            Dim retVal As String = ""
            If Not LanDist.valrevexDisableText Or Not Assigned.Checked Then
                ' The result starts from the existing lblHelp text. LanDist_MouseLeave clearing
                ' lblHelp to empty is what keeps the suffix from stacking up over repeated hovers.
                retVal = lblHelp.Text
                ' A case-sensitive substring test on the label text: any text containing "smf"
                ' gets the single-mode wording, and all other text, including empty text, gets the
                ' multi-mode wording.
                If LanDist.Text.IndexOf("smf") > -1 Then
                    retVal += " over single-mode fiber (9um)"
                Else
                    retVal += " over multi-mode fiber"
                End If
            Else
                retVal = "Disabled"
            End If
            ShowLanDistHelp = retVal
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ShowLanDistHelp")
            ' On failure the error is reported and an empty string is returned, so the caller
            ' blanks lblHelp.
            ShowLanDistHelp = ""
        End Try
    End Function

    ''' <summary>
    ''' One handler clears the help text for all eight LAN distance labels. ShowLanDistHelp relies
    ''' on this clearing.
    ''' </summary>
    Private Sub LanDist_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles LanDist2.MouseLeave, LanDist3.MouseLeave, LanDist4.MouseLeave, LanDist5.MouseLeave, LanDist6.MouseLeave, LanDist7.MouseLeave, LanDist8.MouseLeave, LanDist1.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub
#End Region

    ''' <summary>
    ''' Alert callback for a port's alarm-enable value. It does nothing until Unit is set, and it
    ''' acts only when tab index 3 or the port details tab is selected. On tab 3 it recolours the
    ''' port status box, passing the inverse of the value converted with CBool. On the port details
    ''' tab it re-runs that port's radio-button handler.
    ''' </summary>
    Public Sub OnAlarmEnabledChanged(ByVal sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Not Unit Is Nothing Then
                Select Case Me.MainTabControl.SelectedIndex
                    Case 3
                        UpdatePortStatusBackColor(Index, Not CBool(Value))
                    Case PortTabNumbers.PortDetails
                        UpdatePtDetailsOnAlrmEnbled(Index)
                    Case Else
                        Exit Sub
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnAlarmEnabledChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Sets the disable-back-colour flag on PortStatus0 to PortStatus8 for indexes 0 to 8; any
    ''' other index is ignored. Callers pass True when the alarm is not enabled.
    ''' </summary>
    Private Sub UpdatePortStatusBackColor(ByVal index As Integer, ByVal disable As Boolean)
        Try
            Select Case index
                Case 0
                    PortStatus0.valrevexDisableBackColor = disable
                Case 1
                    PortStatus1.valrevexDisableBackColor = disable
                Case 2
                    PortStatus2.valrevexDisableBackColor = disable
                Case 3
                    PortStatus3.valrevexDisableBackColor = disable
                Case 4
                    PortStatus4.valrevexDisableBackColor = disable
                Case 5
                    PortStatus5.valrevexDisableBackColor = disable
                Case 6
                    PortStatus6.valrevexDisableBackColor = disable
                Case 7
                    PortStatus7.valrevexDisableBackColor = disable
                Case 8
                    PortStatus8.valrevexDisableBackColor = disable
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception

        End Try
    End Sub

    Private Sub AlmEnableX_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AlmEnable0.CheckedChanged, AlmEnable1.CheckedChanged, AlmEnable2.CheckedChanged, AlmEnable3.CheckedChanged, AlmEnable4.CheckedChanged, AlmEnable5.CheckedChanged, AlmEnable6.CheckedChanged, AlmEnable7.CheckedChanged, AlmEnable8.CheckedChanged
        Try
            Dim e0 As valrevexCheckBox = CType(sender, valrevexCheckBox)
            ' The port comes from the box's valrevexDpArrayIndex, so each AlmEnable box must carry
            ' its own port number there.
            UpdatePortStatusBackColor(e0.valrevexDpArrayIndex, Not e0.Checked)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hover help for the copy-port-1 button; the matching MouseLeave handler below clears it.
    ''' </summary>
    Private Sub CopyP1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles copyP1.MouseEnter
        Try
            lblHelp.Text = "Copy Ethernet Port #1 configuration into Ethernet Ports #2 - #8. Note: this action CANNOT be reversed with the undo button."
        Catch
        End Try
    End Sub

    Private Sub CopyP1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles copyP1.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sets up the port details controls from the board and flash alerts, and does nothing while
    ''' either alert has no value. The operational controls are enabled only when the flash value is
    ''' above 4: a value of 5 enables them and 4 disables them.
    ''' </summary>
    Private Sub UpdatePortDetailsView()
        Try
            If alertPdlbrd.Value Is Nothing OrElse alertFlshVer.Value Is Nothing Then
                Exit Sub
            End If
            Dim index As Integer = alertPdlbrd.ValueTag(alertPdlbrd.Value)
            Dim enableOp As Boolean = alertFlshVer.Value > 4
            ' The MDI option on the port line needs both conditions: the flash value above 4 and a
            ' board tag of exactly 3.
            ValrevexEt100EthPortLine1.valrevexShowMdi = enableOp And index = 3
            MdiSelected.Enabled = enableOp
            InRateLimit.Enabled = enableOp
            InRateLimitMode.Enabled = enableOp
            OutRateLimit.Enabled = enableOp
            PrioritySource.Enabled = enableOp
            QvFilter.Enabled = enableOp
            clrQvMembers.Enabled = enableOp
            ValrevexQvLanMembers1.Enabled = enableOp
            ValrevexSfpStatus1.Enabled = enableOp

            grbPortSel1.Visible = index = 3 'Dual ETH-10 ports
            grbRateLimit.Enabled = index = 3
            ' For board tags above 3, port 0 becomes selectable and is selected. If Port0a's
            ' CheckedChanged handler is attached at that moment, checking it here also runs
            ' Port0a_CheckedChanged.
            Port0a.Enabled = index > 3
            Port0a.Checked = index > 3
            DfltSource.valrevexDpName = "PriDflt"
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checks the first radio button from index 1 upward that is both enabled and whose
    ''' port-assigned alert is True, then returns True. It returns False when none qualifies or an
    ''' error occurs. Index 0 is never chosen here. Setting Checked can fire that port's
    ''' CheckedChanged handler.
    ''' </summary>
    Private Function RefreshButtons() As Boolean
        Try
            For myCount As Int32 = 1 To PortDetailsRadioButtons.GetUpperBound(0)
                If PortDetailsRadioButtons(myCount).Enabled AndAlso alertsPortAssigned(myCount).Value Then
                    PortDetailsRadioButtons(myCount).Checked = True
                    Return True
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".RefreshButtons")
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Reports whether any port from 1 up to the array's upper bound is assigned, without regard to
    ''' radio-button state. On an exception it returns True rather than False, so callers treat the
    ''' error case as "some port is assigned".
    ''' </summary>
    Private Function AnyEnabledPort1to8() As Boolean
        Try
            For myCount As Int32 = 1 To alertsPortAssigned.GetUpperBound(0)
                If alertsPortAssigned(myCount).Value Then
                    Return True
                End If
            Next
            Return False
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AnyEnabledPort")
            Return True
        End Try
    End Function

    ''' <summary>
    ''' Refreshes the details view for ports sP through eP, but only when the range matches the
    ''' board type. Port 0 is processed only when the board tag is not 3 or the board alert has no
    ''' value; ports above 0 are processed only when the tag is 3. For example, CheckPorts(2, 2)
    ''' with tag 3 updates port 2, while with tag 5 it does nothing. CheckPorts(0, 0) with tag 5
    ''' updates port 0.
    ''' </summary>
    Private Sub CheckPorts(ByVal sP As Int32, ByVal eP As Int32)
        Try
            Dim fsp As Boolean = False
            If Not alertPdlbrd.Value Is Nothing Then
                fsp = alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3 'FSP.
            End If
            If (sP = 0 And Not fsp) Or (sP > 0 And fsp) Then
                For myCount As Int32 = sP To eP
                    UpdatePtDetailsView(myCount)
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".CheckPorts")
        End Try
    End Sub

#Region " XTER Groupbox Help Text "

    ''' <summary>
    ''' Clears the help text whenever the mouse moves over the static-members group box.
    ''' </summary>
    Private Sub grbQVLanStaticMembers_MouseMove(ByVal sender As Object, ByVal e As MouseEventArgs) Handles grbQVLanStaticMembers.MouseMove
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

#End Region

    ''' <summary>
    ''' "riority" matches both "Priority" and "priority" in the mapping text. When it matches, both
    ''' the default source and the priority source fields get their disable-text flag set; otherwise
    ''' both are cleared.
    ''' </summary>
    Private Sub PriorityMapping_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PriorityMapping.TextChanged
        Try
            DfltSource.valrevexDisableText = PriorityMapping.Text.IndexOf("riority") > -1
            PrioritySource.valrevexDisableText = DfltSource.valrevexDisableText
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Alert callback for a port's assigned value. It does nothing until Unit is set. On the port
    ''' details tab it refreshes only that port through CheckPorts; on the port stats tab it defers
    ''' to UpdatePtStatOnPortAssigned. All other tabs are ignored.
    ''' </summary>
    Private Sub OnPortAssignedChanged(ByVal sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Not Unit Is Nothing Then
                Select Case Me.MainTabControl.SelectedIndex
                    Case PortTabNumbers.PortDetails
                        CheckPorts(Index, Index)
                    Case PortTabNumbers.PortStats
                        UpdatePtStatOnPortAssigned(Index)
                    Case Else
                        Exit Sub
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPortStatusChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Re-runs the CheckedChanged handler for ports 1 to 7 with Nothing arguments. Those handlers
    ''' act only when their own radio button is checked, so an alarm-enable change refreshes the
    ''' details view only for the port currently selected. Index 0 and out-of-range indexes do
    ''' nothing.
    ''' </summary>
    Private Sub UpdatePtDetailsOnAlrmEnbled(ByVal Index As Int32)
        Try
            Select Case Index
                Case 1
                    Port1a_CheckedChanged(Nothing, Nothing)
                Case 2
                    Port2a_CheckedChanged(Nothing, Nothing)
                Case 3
                    Port3a_CheckedChanged(Nothing, Nothing)
                Case 4
                    Port4a_CheckedChanged(Nothing, Nothing)
                Case 5
                    Port5a_CheckedChanged(Nothing, Nothing)
                Case 6
                    Port6a_CheckedChanged(Nothing, Nothing)
                Case 7
                    Port7a_CheckedChanged(Nothing, Nothing)
                Case 8
                    Port8a_CheckedChanged(Nothing, Nothing)
                Case Else
                    Exit Sub
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Decides, for one port, whether its details radio button is enabled and checked, and which of
    ''' the SFP and configuration panels are shown. The starting point is the port's assigned alert,
    ''' which the board, module and SFP alerts may then override.
    ''' </summary>
    Private Sub UpdatePtDetailsView(ByVal Index As Int32)
        Try
            Dim enableIt As Boolean = alertsPortAssigned(Index).Value
            ' For port 0, the board tag overrides the assigned value when present: a tag above 3
            ' both enables and selects port 0. The SFP panel is always hidden for this port.
            If Index = 0 Then
                If alertPdlbrd.Value IsNot Nothing Then
                    enableIt = alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3 'FSPs
                End If
                PortDetailsRadioButtons(Index).Enabled = enableIt
                PortDetailsRadioButtons(Index).Checked = enableIt
                grbSfpStatus.Visible = False
                grbPortConfig.Visible = enableIt
                DisplaySfp(False, Index)
            Else
                Dim ApfSet As Boolean = False
                If alertPdlbrd.Value Is Nothing = False Then
                    ApfSet = alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3
                End If
                ' For any board tag other than 3, or a missing board value, the port's assigned
                ' value alone decides whether the configuration panel is shown, and no SFP panel
                ' is displayed.
                If Not ApfSet Then
                    grbSfpStatus.Visible = False
                    grbPortConfig.Visible = enableIt
                    DisplaySfp(False, Index)
                Else
                    ' With board tag 3, port 0 is unselected first so that a numbered port can
                    ' become the checked one below.
                    PortDetailsRadioButtons(0).Checked = False
                    Dim noneChecked As Boolean
                    Dim value As Boolean = False
                    If enableIt Then
                        Dim mod_ As Int32 = -1
                        ' Ports 1 to 4 are judged by alertModA. Such a port stays enabled only for
                        ' module tags 4 to 10 inclusive. It counts as SFP for tags 6 and 9, and
                        ' for tag 7 only on ports 1 and 2. For example, port 2 with tag 7 is
                        ' enabled and SFP, port 3 with tag 7 is enabled but not SFP, and any port
                        ' with tag 11 is disabled.
                        If Index < 5 AndAlso (Not alertModA.Value Is Nothing) Then
                            mod_ = alertModA.ValueTag(alertModA.Value)
                            enableIt = (mod_ > 3) And (mod_ < 11) '3 second pair of slots
                            ' When the module alert has no value, enableIt keeps the assigned
                            ' value and the port is treated as not SFP.
                            value = (mod_ = 6) Or (mod_ = 9) Or
                                    ((mod_ = 7) And ((Index = 1) Or (Index = 2)))
                        ElseIf Index < 9 AndAlso (Not alertModB.Value Is Nothing) Then
                            'port 0a == modB is 4th slot...
                            mod_ = alertModB.ValueTag(alertModB.Value)
                            ' Ports 5 to 8 apply the same tag range to alertModB. With tag 7, only
                            ' ports 5 and 6 count as SFP.
                            enableIt = (mod_ > 3) And (mod_ < 11) '3 second pair of slots
                            value = (mod_ = 6) Or (mod_ = 9) Or
                                    ((mod_ = 7) And ((Index = 5) Or (Index = 6)))
                        End If
                        If enableIt Then 'means port is valid ETH 10-port
                            If value Then 'means port is SFP only.
                                ' An SFP port additionally needs its SFP status tag above 2 to
                                ' stay enabled; a missing status value leaves enableIt unchanged.
                                If alertsSftStatus(Index).Value IsNot Nothing Then
                                    enableIt = alertsSftStatus(Index).ValueTag(alertsSftStatus(Index).Value) > 2
                                End If
                            End If
                        End If
                    End If
                    PortDetailsRadioButtons(Index).Enabled = enableIt
                    ' Keeps at least one radio button checked when possible. An enabled port is
                    ' checked only if nothing else is. A disabled port that was checked is
                    ' unchecked, and RefreshButtons then picks the first enabled, assigned port
                    ' instead.
                    noneChecked = NoneCheckedForPtDetails()
                    If PortDetailsRadioButtons(Index).Enabled Then
                        If noneChecked Then
                            PortDetailsRadioButtons(Index).Checked = True
                            noneChecked = NoneCheckedForPtDetails()
                        End If
                    Else
                        If PortDetailsRadioButtons(Index).Checked Then
                            PortDetailsRadioButtons(Index).Checked = False
                            noneChecked = NoneCheckedForPtDetails()
                        End If
                        If noneChecked Then
                            If RefreshButtons() Then
                                noneChecked = NoneCheckedForPtDetails()
                            End If
                        End If
                    End If
                    ' The SFP panel follows this port's SFP flag even when another port is the
                    ' checked one. The configuration panel needs a non-SFP port and some button
                    ' checked.
                    grbSfpStatus.Visible = value
                    grbPortConfig.Visible = Not value And Not noneChecked
                    If noneChecked Then
                        DisplaySfp(False, Index)
                    ElseIf PortDetailsRadioButtons(Index).Checked Then
                        Dim isSFP As Boolean = False
                        If Index < 5 Then
                            Dim mod_ As Int32 = alertModA.ValueTag(alertModA.Value)
                            isSFP = (mod_ = 6) Or (mod_ = 9) Or
                                    ((mod_ = 7) And ((Index = 1) Or (Index = 2)))
                        ElseIf Index < 9 Then
                            'port 0a == modB is 4th slot...
                            Dim mod_ As Int32 = alertModB.ValueTag(alertModB.Value)
                            isSFP = (mod_ = 6) Or (mod_ = 9) Or
                                    ((mod_ = 7) And ((Index = 5) Or (Index = 6)))
                        End If
                        DisplaySfp(ApfSet And isSFP, Index)
                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdatePtDetailsView")
        End Try
    End Sub

    ''' <summary>
    ''' Attaches or detaches one port radio button's CheckedChanged handler; indexes outside 0 to 8
    ''' are ignored. Calls must be paired, because attaching twice makes the handler run twice per
    ''' change, while removing a handler that is not attached has no effect.
    ''' </summary>
    Private Sub PortDetailsRadioButtonMngHandlers(ByVal bIndex As Int32, ByVal doAdd As Boolean)
        Try
            Select Case bIndex
                Case 0
                    If doAdd Then
                        AddHandler Port0a.CheckedChanged, AddressOf Port0a_CheckedChanged
                    Else
                        RemoveHandler Port0a.CheckedChanged, AddressOf Port0a_CheckedChanged
                    End If
                Case 1
                    If doAdd Then
                        AddHandler Port1a.CheckedChanged, AddressOf Port1a_CheckedChanged
                    Else
                        RemoveHandler Port1a.CheckedChanged, AddressOf Port1a_CheckedChanged
                    End If
                Case 2
                    If doAdd Then
                        AddHandler Port2a.CheckedChanged, AddressOf Port2a_CheckedChanged
                    Else
                        RemoveHandler Port2a.CheckedChanged, AddressOf Port2a_CheckedChanged
                    End If
                Case 3
                    If doAdd Then
                        AddHandler Port3a.CheckedChanged, AddressOf Port3a_CheckedChanged
                    Else
                        RemoveHandler Port3a.CheckedChanged, AddressOf Port3a_CheckedChanged
                    End If
                Case 4
                    If doAdd Then
                        AddHandler Port4a.CheckedChanged, AddressOf Port4a_CheckedChanged
                    Else
                        RemoveHandler Port4a.CheckedChanged, AddressOf Port4a_CheckedChanged
                    End If
                Case 5
                    If doAdd Then
                        AddHandler Port5a.CheckedChanged, AddressOf Port5a_CheckedChanged
                    Else
                        RemoveHandler Port5a.CheckedChanged, AddressOf Port5a_CheckedChanged
                    End If
                Case 6
                    If doAdd Then
                        AddHandler Port6a.CheckedChanged, AddressOf Port6a_CheckedChanged
                    Else
                        RemoveHandler Port6a.CheckedChanged, AddressOf Port6a_CheckedChanged
                    End If
                Case 7
                    If doAdd Then
                        AddHandler Port7a.CheckedChanged, AddressOf Port7a_CheckedChanged
                    Else
                        RemoveHandler Port7a.CheckedChanged, AddressOf Port7a_CheckedChanged
                    End If
                Case 8
                    If doAdd Then
                        AddHandler Port8a.CheckedChanged, AddressOf Port8a_CheckedChanged
                    Else
                        RemoveHandler Port8a.CheckedChanged, AddressOf Port8a_CheckedChanged
                    End If
                Case Else
                    Exit Sub
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Runs only when port 0 becomes checked; the unchecking event that a radio button also raises
    ''' is ignored. The order is: select the port, refresh its view, then reset the details tab's
    ''' collection. Unlike ports 1 to 7, port 0 leaves LinkStatus untouched.
    ''' </summary>
    Private Sub Port0a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port0a.Checked Then
                FlipPortForPtDetails(0)
                CheckPorts(0, 0)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence as port 0, with a final step: the link status colour is disabled when port 1's
    ''' alarm-enable alert is False. This handler is also invoked directly with Nothing arguments
    ''' from UpdatePtDetailsOnAlrmEnbled.
    ''' </summary>
    Private Sub Port1a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port1a.Checked Then
                FlipPortForPtDetails(1)
                CheckPorts(1, 1)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(1).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 2: select, refresh, reset the details collection, then colour
    ''' LinkStatus from port 2's alarm-enable alert.
    ''' </summary>
    Private Sub Port2a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port2a.Checked Then
                FlipPortForPtDetails(2)
                CheckPorts(2, 2)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(2).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 3, with LinkStatus coloured from port 3's alarm-enable alert.
    ''' </summary>
    Private Sub Port3a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port3a.Checked Then
                FlipPortForPtDetails(3)
                CheckPorts(3, 3)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(3).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 4, with LinkStatus coloured from port 4's alarm-enable alert.
    ''' </summary>
    Private Sub Port4a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port4a.Checked Then
                FlipPortForPtDetails(4)
                CheckPorts(4, 4)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(4).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 5. The view refresh for this port reads alertModB rather than
    ''' alertModA.
    ''' </summary>
    Private Sub Port5a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port5a.Checked Then
                FlipPortForPtDetails(5)
                CheckPorts(5, 5)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(5).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 6. With module B tag 7, this port counts as SFP in
    ''' UpdatePtDetailsView.
    ''' </summary>
    Private Sub Port6a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port6a.Checked Then
                FlipPortForPtDetails(6)
                CheckPorts(6, 6)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(6).Value
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Same sequence for port 7, the highest port whose handler UpdatePtDetailsOnAlrmEnbled calls
    ''' here.
    ''' </summary>
    Private Sub Port7a_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Port7a.Checked Then
                FlipPortForPtDetails(7)
                CheckPorts(7, 7)
                ResetCollection(Me.MainTabControl.TabPages.IndexOf(Me.TabDetails), False)
                LinkStatus.valrevexDisableBackColor = Not alertsAlarmEnabled(7).Value
            End If
        Catch

        End Try
    End Sub

End Class
