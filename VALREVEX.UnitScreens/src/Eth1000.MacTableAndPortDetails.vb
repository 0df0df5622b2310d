' Drives the static MAC table, port setup and port details tabs of the Eth1000 unit screen.
' Several handlers map PortSelect4.SelectedPort (1 to 8) to one of eight allowed-MAC table
' controls, and enable or disable the Add, Edit and Delete buttons from the port mode text and
' whether that table is full or empty. Unit.Version is compared against &H20 and &H40 to choose
' control sizes, positions and features. UpdateSummaryView and UpdateSummaryTab turn the
' paddleboard and module A/B tag values into per-port enables, where ports 0-3 follow module A and
' ports 4-7 follow module B. flipPorta stores the zero-based selected port in grbPortSel1.Tag, and
' the later change handlers compare against that value so they only refresh the port being shown.
Imports VALREVEX.Data
Imports VALREVEX.Service
Imports VALREVEX.Service.Extensions
Partial Public Class Eth1000
    Inherits UnitBaseControl
#Region "Private Methods"
    ''' <summary>
    ''' Returns the index of the first entry in the selected port's table whose MacEntry is "-", or
    ''' -1 when none is free. For example, if entries 0 to 2 hold addresses and entry 3 is "-", the
    ''' result is 3. A port number outside 1 to 8 falls back to table 1.
    ''' </summary>
    Private Function FirstFreeSlot() As Integer
        'find first available slot
        Dim tbl As valrevexGbeMacAllowed
        Dim res As Integer = -1

        'select table to enter mac address in
        Select Case PortSelect4.SelectedPort
            Case 1 : tbl = ValrevexGbeMacAllowed1
            Case 2 : tbl = ValrevexGbeMacAllowed2
            Case 3 : tbl = ValrevexGbeMacAllowed3
            Case 4 : tbl = ValrevexGbeMacAllowed4
            Case 5 : tbl = ValrevexGbeMacAllowed5
            Case 6 : tbl = ValrevexGbeMacAllowed6
            Case 7 : tbl = ValrevexGbeMacAllowed7
            Case 8 : tbl = ValrevexGbeMacAllowed8
            Case Else : tbl = ValrevexGbeMacAllowed1
        End Select
        Dim I As Integer
        ' Only the first 20 entries are scanned, so -1 means none of indices 0 to 19 is "-".
        For I = 0 To 19
            'find next empty slot
            If tbl.MacEntry(I) = "-" Then
                res = I
                Exit For
            End If
        Next

        'return slot
        Return res
    End Function
    ''' <summary>
    ''' Raised by a table control with its state string. Only the table that belongs to the
    ''' currently selected port may change the buttons, so state changes from the other seven tables
    ''' are ignored. There is no Case Else here, so a port number outside 1 to 8 leaves top False
    ''' and nothing changes.
    ''' </summary>
    Private Sub TableStateChanged(ByVal sender As Object, ByVal TableState As String)
        Dim top As Boolean = False
        Select Case PortSelect4.SelectedPort
            Case 1 : top = (sender Is ValrevexGbeMacAllowed1)
            Case 2 : top = (sender Is ValrevexGbeMacAllowed2)
            Case 3 : top = (sender Is ValrevexGbeMacAllowed3)
            Case 4 : top = (sender Is ValrevexGbeMacAllowed4)
            Case 5 : top = (sender Is ValrevexGbeMacAllowed5)
            Case 6 : top = (sender Is ValrevexGbeMacAllowed6)
            Case 7 : top = (sender Is ValrevexGbeMacAllowed7)
            Case 8 : top = (sender Is ValrevexGbeMacAllowed8)
        End Select

        If top Then
            Select Case TableState
                ' A full table blocks Add. Edit and Delete stay usable unless the mode text
                ' contains "P-Trunk", and that test also matches "QinP-Trunk".
                Case "Full" : cmdDelete.Enabled = Not PortTypeM.Text.Contains("P-Trunk") : cmdEdit.Enabled = Not PortTypeM.Text.Contains("P-Trunk") : cmdAdd.Enabled = False
                ' An empty table has nothing to edit or delete, so only Add can be enabled, and
                ' only outside the P-Trunk modes.
                Case "Empty" : cmdDelete.Enabled = False : cmdEdit.Enabled = False : cmdAdd.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
                ' Any other state string lets all three buttons follow the port mode alone.
                Case Else : cmdDelete.Enabled = Not PortTypeM.Text.Contains("P-Trunk") : cmdEdit.Enabled = Not PortTypeM.Text.Contains("P-Trunk") : cmdAdd.Enabled = Not PortTypeM.Text.Contains("P-Trunk")
            End Select
        End If

    End Sub
    ''' <summary>
    ''' Forwards the help text from the address entry control into the shared lblHelp label.
    ''' </summary>
    Private Sub GbeAddress1_DescriptionChange(ByVal HelpDesc As String) Handles GbeAddressToAdd1.OnHelpDescriptionChange
        lblHelp.Text = HelpDesc
    End Sub
    ''' <summary>
    ''' This handler has no Handles clause. A call with a Nothing sender returns at once, before any
    ''' table or layout is touched.
    ''' </summary>
    Private Sub PortTypeM_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        'prevent initial "firing"
        If sender Is Nothing Then Return

        Dim tbl As valrevexGbeMacAllowed
        Select Case PortSelect4.SelectedPort
            Case 1 : tbl = ValrevexGbeMacAllowed1
            Case 2 : tbl = ValrevexGbeMacAllowed2
            Case 3 : tbl = ValrevexGbeMacAllowed3
            Case 4 : tbl = ValrevexGbeMacAllowed4
            Case 5 : tbl = ValrevexGbeMacAllowed5
            Case 6 : tbl = ValrevexGbeMacAllowed6
            Case 7 : tbl = ValrevexGbeMacAllowed7
            Case 8 : tbl = ValrevexGbeMacAllowed8
            Case Else : tbl = ValrevexGbeMacAllowed1
        End Select

        ' Below firmware &H40 the mode is not copied to the table. The narrow layout is used, and
        ' all three buttons are enabled whatever the table state.
        If Unit.Version < &H40 Then
            grbAllowed.Width = 198
            lblQvid.Visible = False
            cmdAdd.Left = 8
            cmdEdit.Left = 74
            cmdDelete.Left = 140
            cmdAdd.Enabled = True
            cmdEdit.Enabled = True
            cmdDelete.Enabled = True
            grbEdit.Width = 230
            GbeAddressToAdd1.ShowQvid = False
        Else
            ' The mode text is pushed into the table before the layout is chosen. Mode text that
            ' matches none of the cases below leaves the layout and buttons as they were.
            tbl.PortMode = PortTypeM.Text
            Select Case PortTypeM.Text
                ' Narrow layout without the Qvid column; Add depends on TableFull, and Edit/Delete
                ' depend on TableEmpty.
                Case "P-Access" : _
                     grbAllowed.Width = 198 : lblQvid.Visible = False : cmdAdd.Left = 8 : cmdEdit.Left = 74 : cmdDelete.Left = 140 : cmdAdd.Enabled = Not tbl.TableFull : cmdEdit.Enabled = Not tbl.TableEmpty : cmdDelete.Enabled = Not tbl.TableEmpty : grbEdit.Width = 230 : GbeAddressToAdd1.ShowQvid = False
                ' The Q modes widen grbAllowed by 64 (198 to 262) and grbEdit to 306, and shift
                ' each button right by about 32 to 34 pixels to make room for the Qvid column.
                Case "Q-Access" : _
                     grbAllowed.Width = 198 + 64 : lblQvid.Visible = True : cmdAdd.Left = 42 : cmdEdit.Left = 108 : cmdDelete.Left = 172 : cmdAdd.Enabled = Not tbl.TableFull : cmdEdit.Enabled = Not tbl.TableEmpty : cmdDelete.Enabled = Not tbl.TableEmpty : grbEdit.Width = 306 : GbeAddressToAdd1.ShowQvid = True
                ' P-Trunk keeps the narrow layout but disables every table edit, matching the
                ' "P-Trunk" test in TableStateChanged.
                Case "P-Trunk" : _
                     grbAllowed.Width = 198 : lblQvid.Visible = False : cmdAdd.Left = 8 : cmdEdit.Left = 74 : cmdDelete.Left = 140 : cmdAdd.Enabled = False : cmdEdit.Enabled = False : cmdDelete.Enabled = False : grbEdit.Width = 230 : GbeAddressToAdd1.ShowQvid = False
                Case "Q-Trunk" : _
                     grbAllowed.Width = 198 + 64 : lblQvid.Visible = True : cmdAdd.Left = 42 : cmdEdit.Left = 108 : cmdDelete.Left = 172 : cmdAdd.Enabled = Not tbl.TableFull : cmdEdit.Enabled = Not tbl.TableEmpty : cmdDelete.Enabled = Not tbl.TableEmpty : grbEdit.Width = 306 : GbeAddressToAdd1.ShowQvid = True
                ' QinP-Trunk uses the wide Qvid layout but, like P-Trunk, allows no edits.
                Case "QinP-Trunk" : _
                     grbAllowed.Width = 198 + 64 : lblQvid.Visible = True : cmdAdd.Left = 42 : cmdEdit.Left = 108 : cmdDelete.Left = 172 : cmdAdd.Enabled = False : cmdEdit.Enabled = False : cmdDelete.Enabled = False : grbEdit.Width = 306 : GbeAddressToAdd1.ShowQvid = True
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Hover help for the table buttons. xx_MouseLeave clears lblHelp only for Edit and Delete.
    ''' </summary>
    Private Sub cmdAdd_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.MouseEnter
        lblHelp.Text = "Add static MAC Address to available slot"
    End Sub
    Private Sub cmdEdit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdEdit.MouseEnter
        lblHelp.Text = "Edit static MAC Address in selected slot"
    End Sub
    Private Sub cmdDelete_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.MouseEnter
        lblHelp.Text = "Delete static MAC Address from selected slot"
    End Sub
    ''' <summary>
    ''' Uses the radio button's TabIndex as the port identity. 10 is the top port, 7 and 8 are G1
    ''' and G2, and any other index is shown as its number, so TabIndex 3 gives "port #3".
    ''' </summary>
    Private Sub Port_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim rb As RadioButton = CType(sender, RadioButton)
        Dim idx As Integer = rb.TabIndex
        Dim t As String
        If idx = 10 Then
            t = "Click to select static MAC table for top port"
        ElseIf idx = 7 Then
            t = "Click to select static MAC table for port #G1"
        ElseIf idx = 8 Then
            t = "Click to select static MAC table for port #G2"
        Else
            t = "Click to select static MAC table for port #" & idx
        End If
        lblHelp.Text = t
    End Sub
    ''' <summary>
    ''' Clears the help line when the pointer leaves Edit or Delete.
    ''' </summary>
    Private Sub xx_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdDelete.MouseLeave, cmdEdit.MouseLeave
        lblHelp.Text = ""

    End Sub
    Private Sub FwVersion8_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Shows the version only when ShowVersionChange is set and the text is neither empty nor
        ' the "-" placeholder.
        If ShowVersionChange And FwVersion8.Text <> "" And FwVersion8.Text <> "-" Then FwVersion(FwVersion8.Text)
    End Sub
    ''' <summary>
    ''' Passes the firmware version to the summary and learn controls and picks one of three
    ''' layouts. Below &amp;H20, CopyPort is disabled, the group boxes are 610 wide, and the
    ''' security status controls sit at 116 with width 76. From &amp;H20 the boxes grow to 650 and
    ''' the status controls move to 88 with width 114. From &amp;H40 the summary also widens to 640
    ''' and the Ethernet summary moves to 324.
    ''' </summary>
    Private Sub PortSetupTabConfigure()
        ValrevexGbeSummary1.FirmwareVersion = Unit.Version
        ValrevexGbeLearn1.FirmwareVersion = Unit.Version

        If Unit.Version < &H20 Then
            CopyPort.Enabled = False
            CopyPort.Left = 269
            grbEther.Width = 610
            ValrevexGbeSummary1.Width = 560
            grbLearnSetup.Width = 610
            ValrevexGbeLearn1.Width = 600

            SecurityStatus1.Left = 116
            SecurityStatus2.Left = 116
            SecurityStatus3.Left = 116
            SecurityStatus4.Left = 116
            SecurityStatus5.Left = 116
            SecurityStatus6.Left = 116
            SecurityStatus7.Left = 116
            SecurityStatus8.Left = 116

            SecurityStatus1.Width = 76
            SecurityStatus2.Width = 76
            SecurityStatus3.Width = 76
            SecurityStatus4.Width = 76
            SecurityStatus5.Width = 76
            SecurityStatus6.Width = 76
            SecurityStatus7.Width = 76
            SecurityStatus8.Width = 76

            ValrevexGbeIntruder1.Left = 244
            ValrevexGbeSecCount1.Left = 518
            LanEntries.Left = 518
            lblLanEntries.Left = 432
            ValrevexGbeSummaryEth1.Left = 244

        ElseIf Unit.Version < &H40 Then
            CopyPort.Enabled = True
            CopyPort.Left = 269
            grbEther.Width = 650
            ValrevexGbeSummary1.Width = 560
            grbLearnSetup.Width = 650
            ValrevexGbeLearn1.Width = 640

            SecurityStatus1.Left = 88
            SecurityStatus2.Left = 88
            SecurityStatus3.Left = 88
            SecurityStatus4.Left = 88
            SecurityStatus5.Left = 88
            SecurityStatus6.Left = 88
            SecurityStatus7.Left = 88
            SecurityStatus8.Left = 88

            SecurityStatus1.Width = 114
            SecurityStatus2.Width = 114
            SecurityStatus3.Width = 114
            SecurityStatus4.Width = 114
            SecurityStatus5.Width = 114
            SecurityStatus6.Width = 114
            SecurityStatus7.Width = 114
            SecurityStatus8.Width = 114

            ValrevexGbeIntruder1.Left = 288
            ValrevexGbeSecCount1.Left = 562
            LanEntries.Left = 562
            lblLanEntries.Left = 476
            ValrevexGbeSummaryEth1.Left = 244

        Else
            CopyPort.Enabled = True
            CopyPort.Left = 269
            grbEther.Width = 650
            ValrevexGbeSummary1.Width = 640
            grbLearnSetup.Width = 650
            ValrevexGbeLearn1.Width = 640


            SecurityStatus1.Left = 88
            SecurityStatus2.Left = 88
            SecurityStatus3.Left = 88
            SecurityStatus4.Left = 88
            SecurityStatus5.Left = 88
            SecurityStatus6.Left = 88
            SecurityStatus7.Left = 88
            SecurityStatus8.Left = 88

            SecurityStatus1.Width = 114
            SecurityStatus2.Width = 114
            SecurityStatus3.Width = 114
            SecurityStatus4.Width = 114
            SecurityStatus5.Width = 114
            SecurityStatus6.Width = 114
            SecurityStatus7.Width = 114
            SecurityStatus8.Width = 114

            ValrevexGbeIntruder1.Left = 288
            ValrevexGbeSecCount1.Left = 562
            LanEntries.Left = 562
            lblLanEntries.Left = 476
            ValrevexGbeSummaryEth1.Left = 324

        End If

    End Sub
    ''' <summary>
    ''' Reads the tag of the current value of the paddleboard alert and both module alerts. It
    ''' returns early while any alert is unset or any tag is 0. A paddleboard tag below 4 disables
    ''' all eight ports. Otherwise ports 0-3 are enabled when module A's tag is above 3, and ports
    ''' 4-7 when module B's tag is above 3.
    ''' </summary>
    Private Sub UpdateSummaryView(ByVal sender As valrevexAlert)
        'watch out for premature firing of event
        If alertPdlbrd Is Nothing Then Exit Sub
        If alertModA Is Nothing Or alertModB Is Nothing Then Exit Sub

        Dim I As Integer
        Dim PadB, A, B As Integer
        PadB = alertPdlbrd.ValueTag(alertPdlbrd.Value)
        A = alertModA.ValueTag(alertModA.Value)
        B = alertModB.ValueTag(alertModB.Value)

        'watch out for premature, junk firing (happens when backplane is being populated)
        If PadB = 0 Or A = 0 Or B = 0 Then Exit Sub

        'configure summary for least amount of (valid) lan entries
        ValrevexGbeLearn1.Paddleboard = PadB

        ' The no-paddleboard branch passes -1 as both module values to the learn control.
        I = 0
        If PadB < 4 Then
            ValrevexGbeLearn1.ModA = -1
            ValrevexGbeLearn1.ModB = -1

            'no modules
            For I = 0 To 7
                ValrevexGbeSummary1.PortEnable(I) = False
                ValrevexGbeSummaryEth1.valrevexPortEnabled(I) = False
                ShowStatus(I, False)

            Next
            ' Each status control is disabled here to match the eight ports switched off above.
            SecurityStatus1.valrevexDisableText = True
            SecurityStatus2.valrevexDisableText = True
            SecurityStatus3.valrevexDisableText = True
            SecurityStatus4.valrevexDisableText = True
            SecurityStatus5.valrevexDisableText = True
            SecurityStatus6.valrevexDisableText = True
            SecurityStatus7.valrevexDisableText = True
            SecurityStatus8.valrevexDisableText = True
        Else
            ValrevexGbeLearn1.ModA = A
            ValrevexGbeLearn1.ModB = B

            For I = 0 To 3
                ValrevexGbeSummary1.PortEnable(I) = (A > 3)
                ValrevexGbeSummaryEth1.valrevexPortEnabled(I) = (A > 3)
                ShowStatus(I, (A > 3))
            Next
            ' Only the four status controls of module A are disabled when its tag is below 4; B is
            ' handled separately below.
            SecurityStatus1.valrevexDisableText = A < 4
            SecurityStatus2.valrevexDisableText = A < 4
            SecurityStatus3.valrevexDisableText = A < 4
            SecurityStatus4.valrevexDisableText = A < 4


            For I = 4 To 7
                ValrevexGbeSummary1.PortEnable(I) = (B > 3)
                ValrevexGbeSummaryEth1.valrevexPortEnabled(I) = (B > 3)
                ShowStatus(I, (B > 3))
            Next
            SecurityStatus5.valrevexDisableText = B < 4
            SecurityStatus6.valrevexDisableText = B < 4
            SecurityStatus7.valrevexDisableText = B < 4
            SecurityStatus8.valrevexDisableText = B < 4

            ' Sets a per-port mode flag from module A's tag: 4, 8 and 10 give False, and 6, 9 and
            ' 11 give True. Tag 7 splits the ports, so A = 7 makes ports 0 and 1 True and ports 2
            ' and 3 False. Any other tag leaves the flags as they were.
            If A = 4 Or A = 8 Then
                For I = 0 To 3 : ValrevexGbeSummary1.PortMode(I) = False : Next
            ElseIf A = 6 Or A = 9 Then
                For I = 0 To 3 : ValrevexGbeSummary1.PortMode(I) = True : Next
            ElseIf A = 7 Then
                For I = 0 To 1 : ValrevexGbeSummary1.PortMode(I) = True : Next
                For I = 2 To 3 : ValrevexGbeSummary1.PortMode(I) = False : Next
            ElseIf A = 10 Then
                For I = 0 To 3 : ValrevexGbeSummary1.PortMode(I) = False : Next
            ElseIf A = 11 Then
                For I = 0 To 3 : ValrevexGbeSummary1.PortMode(I) = True : Next
            End If

            ' Module B uses a different mapping: 4 and 7 give True, 5 and 8 make ports 4-5 True
            ' and 6-7 False, and 6 and 9 give False.
            If B = 4 Or B = 7 Then
                For I = 4 To 7 : ValrevexGbeSummary1.PortMode(I) = True : Next
            ElseIf B = 5 Or B = 8 Then
                For I = 4 To 5 : ValrevexGbeSummary1.PortMode(I) = True : Next
                For I = 6 To 7 : ValrevexGbeSummary1.PortMode(I) = False : Next
            ElseIf B = 6 Or B = 9 Then
                For I = 4 To 7 : ValrevexGbeSummary1.PortMode(I) = False : Next
            End If
        End If

        ' These final steps run in both branches, so they also apply when the paddleboard tag is
        ' below 4.
        ValrevexGbeSummary1.valrevexDisableText = PadB < 4


        grbLearnSetup.Enabled = PadB >= 4
        ' The LAN entries label is enabled when at least one module tag is above 3, and the
        ' entries control's text is disabled to match.
        lblLanEntries.Enabled = A > 3 Or B > 3
        LanEntries.valrevexDisableText = Not lblLanEntries.Enabled

    End Sub
    ''' <summary>
    ''' Enables port Idx in the learn control only when three things hold: the paddleboard tag is
    ''' above 3, the owning module's tag is above 3 (A for 0-3, B for 4-7), and Value is exactly
    ''' "Enabled". For example, Idx 5 with paddleboard 4, module B 6 and "Enabled" gives True. An
    ''' Idx outside 0 to 7 changes nothing.
    ''' </summary>
    Private Sub UpdateSummaryTab(ByVal Idx As Integer, ByVal Value As String)
        Dim disab As Boolean = Value = "-"
        Select Case Idx

            Case 0 : ValrevexGbeLearn1.PortEnabled(0) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And (Value = "Enabled"))
            Case 1 : ValrevexGbeLearn1.PortEnabled(1) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And (Value = "Enabled"))
            Case 2 : ValrevexGbeLearn1.PortEnabled(2) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And (Value = "Enabled"))
            Case 3 : ValrevexGbeLearn1.PortEnabled(3) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModA.ValueTag(alertModA.Value) > 3) And (Value = "Enabled"))
            Case 4 : ValrevexGbeLearn1.PortEnabled(4) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And (Value = "Enabled"))
            Case 5 : ValrevexGbeLearn1.PortEnabled(5) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And (Value = "Enabled"))
            Case 6 : ValrevexGbeLearn1.PortEnabled(6) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And (Value = "Enabled"))
            Case 7 : ValrevexGbeLearn1.PortEnabled(7) = ((alertPdlbrd.ValueTag(alertPdlbrd.Value) > 3) And (alertModB.ValueTag(alertModB.Value) > 3) And (Value = "Enabled"))

        End Select
    End Sub
    Private Sub OnIntrusionChanged(ByVal Idx As Integer, ByVal State As Boolean)
        ' Forwards a port's intrusion state to the intruder display at the same index.
        ValrevexGbeIntruder1.valrevexIntrusionEnabled(Idx) = State
    End Sub
    Private Sub ShowStatus(ByVal index As Integer, Show As Boolean)
        ' Toggles the per-port status display, which UpdateSummaryView drives together with the
        ' summary controls.
        ValrevexGbeStatus1.valrevexPortEnabled(index) = Show
    End Sub
    ''' <summary>
    ''' A right click shows a one-item hint menu at (10,10) inside LanEntries. The item has no click
    ''' handler. The menu is disposed right after Show, which returns once the menu closes.
    ''' </summary>
    Private Sub LanEntries_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles LanEntries.MouseDown
        If e.Button = Windows.Forms.MouseButtons.Right Then
            Dim cm As New ContextMenu
            Dim mi As New MenuItem("go to MAC tab for MAC entry clearing")
            cm.MenuItems.Add(mi)
            cm.Show(LanEntries, New Point(10, 10))
            cm.Dispose()
        End If
    End Sub
    Private Sub FwVersion4_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        ' Same filter as FwVersion8_TextChanged, applied to the FwVersion4 text.
        If ShowVersionChange And FwVersion4.Text <> "" And FwVersion4.Text <> "-" Then FwVersion(FwVersion4.Text)
    End Sub
    ''' <summary>
    ''' Passes the firmware version to the priority and input rate limit controls on the details
    ''' tab.
    ''' </summary>
    Private Sub PortDetailsTabConfigure()
        ValrevexGbePriority1.FirmwareVersion = Unit.Version
        ValrevexGbeInRateLimit1.FirmwareVersion = Unit.Version
    End Sub
    ''' <summary>
    ''' Runs when OutRateLimit gets focus and rebuilds its list from the datapoint's AllowedValues.
    ''' The datapoint is looked up with the control's group index minus one. Ports 7 and 8 get every
    ''' value, while other ports keep only values whose tag is below &amp;HD. If the datapoint or
    ''' its value list is Nothing, the existing items stay.
    ''' </summary>
    Private Sub OutputRate_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles OutRateLimit.Enter
        Dim top As Boolean = PortSelect2.SelectedPort = 7 Or PortSelect2.SelectedPort = 8

        'only add limits to dropdown up to 100Mbps
        Dim dp As Global.VALREVEX.Service.Data.IDatapoint = Unit.DatapointByName(OutRateLimit.valrevexGrpIndex - 1, OutRateLimit.valrevexDpName)

        If Not (dp Is Nothing) Then
            Dim values As Array = dp.AllowedValues
            If Not (values Is Nothing) Then
                OutRateLimit.Items.Clear()

                Dim I As Integer
                For I = 0 To values.Length - 1
                    Dim val As String = values.GetValue(I).ToString
                    If dp.ValueTag(val) < &HD Or top Then
                        OutRateLimit.Items.Add(val)
                    End If
                Next
            End If
        End If

    End Sub
    Private Sub UpdateLinkStatus(ByVal Index As Integer)
        Try
            ' Acts only when Index is the port stored in grbPortSel1.Tag by flipPorta. Any
            ' exception, such as an index beyond alertsAlarmEnabled, is swallowed and leaves the
            ' SFP alert flag unchanged.
            If grbPortSel1.Tag = Index Then ValrevexSfpStatus1.AlertEnabled = (alertsAlarmEnabled(Index).Value = "Enabled")
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Negative indexes are ignored. flipPorta takes a one-based port, so Idx is shifted up by one,
    ''' while DisplaySfp keeps the zero-based index.
    ''' </summary>
    Private Sub Port_CheckChanged(ByVal Idx As Integer, ByVal Enabled As Boolean)
        If Idx < 0 Then Exit Sub
        flipPorta(Idx + 1)
        DisplaySfp(Idx)

    End Sub
    ''' <summary>
    ''' Switches the details tab to a one-based port. nomod is True when the paddleboard text lacks
    ''' "86498-", and in that case the configuration groups are disabled. Every data-bound child
    ''' control is re-pointed at the zero-based index, then the details are reset and reloaded.
    ''' Errors are swallowed, and Finally always restores the cursor.
    ''' </summary>
    Private Sub flipPorta(ByVal portnum As Integer)

        'check to see if any modules are enabled
        Dim nomod As Boolean = Not PortSelect2.Paddleboard.Contains("86498-")
        Try
            Me.Cursor = Cursors.WaitCursor

            ' The Tag is set first, because UpdateLinkStatus at the end and the change handlers
            ' below compare against it.
            grbPortSel1.Tag = portnum - 1
            ValrevexGbePortStatus1.Enabled = PortSelect2.PortEnabled(portnum - 1)
            ' The missing-paddleboard warning is shown only for a port that is enabled in
            ' PortSelect2.
            ValrevexGbePortStatus1.PaddlboardMissing = nomod And PortSelect2.PortEnabled(portnum - 1)
            grbPriorityAlg.Enabled = Not nomod
            grbRateLimit.Enabled = Not nomod
            grbOutputRateLimit.Enabled = Not nomod
            grbPortConfig.Enabled = Not nomod
            'change indexarrays in groupboxes
            changeIdxa(grbPortConfig, portnum - 1)
            changeIdxa(grbRateLimit, portnum - 1)
            changeIdxa(grbPriorityAlg, portnum - 1)
            changeIdxa(grbPortStatus, portnum - 1)
            changeIdxa(grbOutputRateLimit, portnum - 1)

            'new groupbox has to be set on selected port

            ValrevexGbePortStatus1.valrevexSelectedPort = portnum - 1
            ValrevexGbeEType1.dpindex = portnum - 1 'note offset 1
            ' The SFP status group index is offset by 44, so port 1 gives 44 and port 8 gives 51.
            ValrevexSfpStatus1.valrevexGrpIndex = portnum + 44 - 1  'dp
            ValrevexGbePriority1.valrevexDpIndex = portnum - 1
            ValrevexGbeInRateLimit1.Port = portnum - 1
            ValrevexEt100EthPortLine1.vcidpArrayIndex = portnum - 1


            ' Clears the stale values of the previous port before the collection for the Details
            ' tab is reset.
            ResetDetails()

            ResetCollection(Me.MainTabControl.TabPages.IndexOf(TabDetails), False)

            UpdateLinkStatus(portnum - 1)

        Catch
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Sets valrevexDpArrayIndex on the direct children of the given container that are one of the
    ''' five listed control types. Controls nested deeper, or of other types, keep their index.
    ''' Errors are passed to TransferError, tagged with this control's name.
    ''' </summary>
    Private Sub changeIdxa(ByVal mygrpbox As Control, ByVal idx As Integer)
        Try
            For Each ctl As Control In mygrpbox.Controls

                If TypeOf ctl Is valrevexLabel Then
                    Dim newIdx As valrevexLabel = CType(ctl, valrevexLabel)
                    newIdx.valrevexDpArrayIndex = idx

                ElseIf TypeOf ctl Is valrevexHeader Then
                    Dim newIdx As valrevexHeader = CType(ctl, valrevexHeader)
                    newIdx.valrevexDpArrayIndex = idx

                ElseIf TypeOf ctl Is valrevexComboBox Then
                    Dim newIdx As valrevexComboBox = CType(ctl, valrevexComboBox)
                    newIdx.valrevexDpArrayIndex = idx

                ElseIf TypeOf ctl Is valrevexCheckBox Then
                    Dim newIdx As valrevexCheckBox = CType(ctl, valrevexCheckBox)
                    newIdx.valrevexDpArrayIndex = idx

                ElseIf TypeOf ctl Is valrevexSpinBoxInt Then
                    Dim newIdx As valrevexSpinBoxInt = CType(ctl, valrevexSpinBoxInt)
                    newIdx.valrevexDpArrayIndex = idx

                End If
            Next

        Catch ex As Exception
            TransferError(ex, Name & ".changeIdxa")
        End Try
    End Sub
    ''' <summary>
    ''' Resets only the controls that are enabled, so disabled rate, MDI or SFP controls are left
    ''' untouched.
    ''' </summary>
    Private Sub ResetDetails()
        'in old versions we should not try to access an invisible sfp
        If RateSelected.Enabled Then RateSelected.Reset()
        If MdiSelected.Enabled Then MdiSelected.Reset()
        If ValrevexSfpStatus1.Enabled Then ValrevexSfpStatus1.SfpClear()
    End Sub
    ''' <summary>
    ''' Redisplays the SFP panel only when the changed port is the one selected on the details tab.
    ''' </summary>
    Private Sub PortEnableChanged(ByVal Idx As Integer, ByVal Enable As Boolean)
        If grbPortSel1.Tag = Idx Then
            DisplaySfp(Idx)
        End If
    End Sub
    ''' <summary>
    ''' Same rule for a LAN type change: only the shown port is redisplayed.
    ''' </summary>
    Private Sub LanTypeChanged(ByVal Idx As Integer, ByVal LanType As String)
        If grbPortSel1.Tag = Idx Then
            DisplaySfp(Idx)
        End If
    End Sub
    ''' <summary>
    ''' Same rule for an SFP status change; other ports' changes are ignored here.
    ''' </summary>
    Private Sub SfpStatusChanged(ByVal Idx As Integer, ByVal SfpStatus As String)
        If grbPortSel1.Tag = Idx Then
            DisplaySfp(Idx)
        End If
    End Sub

#End Region
End Class
