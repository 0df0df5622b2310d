Namespace UnitScreens

    ''' <summary>
    ''' The Ethernet and service unit screens in the client's unit window on the service
    ''' stand-in (units R2N2-*): each opens for its unit, shows the unit's values, and a change made
    ''' in it is configured to the stand-in; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class EthernetServiceScreensTests

        ''' <summary>Raises a protected On... event method of a control (KeyDown, Leave), as the user's typing does.</summary>
        Private Shared Sub Raise(ctrl As Control, method As String, e As EventArgs)
            GetType(Control).GetMethod(method, System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(ctrl, New Object() {e})
            Application.DoEvents()
        End Sub

        ''' <summary>Selects the tab page a control sits on (the screen loads that page's controls).</summary>
        Private Shared Sub ShowPageOf(ctrl As Control)
            Dim page As Control = ctrl
            Do Until TypeOf page Is TabPage
                page = page.Parent
            Loop
            Dim tabs As TabControl = CType(page.Parent, TabControl)
            If tabs.SelectedTab Is page Then Exit Sub
            tabs.SelectedTab = CType(page, TabPage)
            WaitForRefresh()
        End Sub

        Private Shared Function DisableText(ctrl As Control) As Boolean
            Dim dp As Object = ctrl
            Return CBool(dp.valrevexDisableText)
        End Function

        <Theory>
        <InlineData("R2N2-SERV1", "SERV", "SentinelMode", "Off", "Alarm")>
        <InlineData("R2N2-SERV2", "SERV2", "SentinelMode", "Off", "Monitor")>
        <InlineData("R2N2-SERV2S", "SERV2S", "SentinelMode", "Off", "Alarm")>
        <InlineData("R2N2-ET10", "ET10", "SpTree", "Off", "On")>
        <InlineData("R2N2-ETHR", "ETHR", "SpTree", "Off", "On")>
        <InlineData("R2N2-IPSU", "IPSU", "OpticRate", "OC-3", "OC-12")>
        <InlineData("R2N2-IPSU2", "IPSU2", "SentinelMode", "Off", "Monitor")>
        <InlineData("R2N2-ETH100", "Eth100", "AgingTime", "300", "600")>
        <InlineData("R2N2-ETH100", "Eth100", "DfltSource", "Low", "High")>
        <InlineData("R2N2-ETH1000", "Eth1000", "FrameMode", "Standard", "Jumbo")>
        Public Sub UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange(unitName As String, screenName As String, control As String, shown As String, changed As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Assert.Equal(screenName, screen.GetType().Name)
                Assert.Equal(unitName, w.Main.UnitView.Screen.Unit.Name)

                Dim cb As ComboBox = Find(Of ComboBox)(screen, control)
                ShowPageOf(cb)
                Assert.Equal(shown, cb.Text)
                Dim dp As Object = cb
                Dim group As Integer = CInt(dp.valrevexGrpIndex) - 1
                Dim name As String = CStr(dp.valrevexDpName)
                Dim item As Integer = CInt(dp.valrevexDpArrayIndex)

                w.OpenSession()
                Try
                    Pick(cb, changed)
                    Assert.True(w.Main.UnitView.Screen.CanConfigure)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(changed, w.ServiceValue(group, name, item))
                    Assert.Equal(changed, cb.Text)
                Finally
                    w.Restore(group, name, shown, item)
                End Try
            End Using
        End Sub

        ''' <summary>SERV2's Craft Interface Mode (also on the SERV units it opens for) shows the service's mode; a confirmed pick reads back.</summary>
        <Theory>
        <InlineData("R2N2-SERV2")>
        <InlineData("R1N1-SERV")>
        Public Sub SERV2_CraftInterfaceMode_ShowsTheModeAndConfiguresThePick(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim standard = Find(Of RadioButton)(screen, "CraftInterfaceModeStd")
                ShowPageOf(standard)
                Assert.True(standard.Checked)
                w.OpenSession()
                Try
                    Dim confirm = AnswerBox("Craft Interface Mode Change", "OK")
                    Find(Of RadioButton)(screen, "CraftInterfaceModeRest").Checked = True
                    Assert.Contains("Restricted Mode", confirm())
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("Restricted", w.ServiceValue(0, "Craft Interface Mode"))
                Finally
                    w.Restore(0, "Craft Interface Mode", "Standard")
                End Try
            End Using
        End Sub

        ''' <summary>Eth1000's QVLAN filter shows the picked port's filter word; a changed box is configured to that port's item.</summary>
        <Fact>
        Public Sub Eth1000_QvFilter_ShowsThePortsFilterAndConfiguresAChange()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim filter = Find(Of Control)(screen, "ValrevexGbeQvFilter1")
                ShowPageOf(filter)
                CType(Find(Of Control)(screen, "PortSelect3").Controls(2), RadioButton).Checked = True
                Dim tagged = Find(Of CheckBox)(filter, "AllowTagged")
                ' Served 2: untagged frames allowed, tagged frames refused.
                Assert.True(Find(Of CheckBox)(filter, "AllowUntagged").Checked)
                Assert.False(tagged.Checked)
                w.OpenSession()
                Try
                    tagged.Checked = True
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("0", w.ServiceValue(2, "QvFilterMode", 2))
                    Assert.Equal("2", w.ServiceValue(2, "QvFilterMode", 1))
                Finally
                    w.Restore(2, "QvFilterMode", "2", 2)
                End Try
            End Using
        End Sub

        ''' <summary>Eth1000's QVLAN filter takes a pasted port's filter word (port 3) and configures it to that port's item.</summary>
        <Fact>
        Public Sub Eth1000_QvFilter_TakesAPastedPortsFilterAndConfiguresIt()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                ShowPageOf(Find(Of Control)(screen, "ValrevexGbeQvFilter1"))
                w.OpenSession()
                Try
                    Dim grp = w.Unit.Groups()(2)
                    Dim items As New List(Of Global.VALREVEX.InventoryItem) From {
                        New Global.VALREVEX.InventoryItem With {.GroupIndex = 2, .GroupName = grp.Name, .DatapointIndex = grp.DatapointIndexByName("QvFilterMode"), .DatapointName = "QvFilterMode", .ArrayIndex = 2, .Value = "0"}}
                    CType(screen, Global.VALREVEX.IUnitCustomControl).Paste(0, 0, items)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("0", w.ServiceValue(2, "QvFilterMode", 2))
                Finally
                    w.Restore(2, "QvFilterMode", "2", 2)
                End Try
            End Using
        End Sub

        ' ---- The rules of the screens' handlers ----

        <Fact>
        Public Sub SERV_OpticRate_SwitchesTheLabelsBetweenSonetAndSdh()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-SERV1")
                Dim rate = Find(Of ComboBox)(screen, "OpticRate")
                ShowPageOf(rate)
                Pick(rate, "STM-16")
                Assert.Equal("Aggregate", Find(Of Control)(screen, "lblJmuxAlarmStatus").Text)
                Assert.Equal("Agg Left", Find(Of Control)(screen, "JmuxLeft").Text)
                Pick(rate, "OC-48")
                Assert.Equal("JMUX Left", Find(Of Control)(screen, "JmuxLeft").Text)
            End Using
        End Sub

        <Theory>
        <InlineData("R2N2-SERV2", True)>
        <InlineData("R2N2-SERV2S", False)>
        Public Sub SERV2_FrontPortDhcp_ShowsTheReadOnlyAddressesInsteadOfTheEditableOnes(unitName As String, gatewayEditableOnAddressOnly As Boolean)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim dhcp = Find(Of ComboBox)(screen, "DhcpFrontPort")
                ShowPageOf(dhcp)
                Dim ip = Find(Of Control)(screen, "FrontEtherPortLocalIP")
                Dim ipR = Find(Of Control)(screen, "FrontEtherPortLocalIPR")
                Assert.True(ip.Visible)
                Assert.False(DisableText(ip))
                Pick(dhcp, "DHCP")
                Assert.False(ip.Visible)
                Assert.True(ipR.Visible)
                ' Address only: SERV2 lets the gateway be set by hand, SERV2S shows it read-only.
                Pick(dhcp, "DHCP Address Only")
                Assert.True(ipR.Visible)
                Assert.Equal(gatewayEditableOnAddressOnly, Find(Of Control)(screen, "FrontEtherPortGatewayIP").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub SERV2S_RearPortDhcpAddressOnly_ShowsTheReadOnlyAddresses_AsTheFrontPort()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-SERV2S")
                Dim dhcp = Find(Of ComboBox)(screen, "RearEtherPortDHCP")
                ShowPageOf(dhcp)
                Pick(dhcp, "DHCP Address Only")
                Assert.True(Find(Of Control)(screen, "RearEtherPortLocalIPR").Visible)
                Assert.True(Find(Of Control)(screen, "RearEtherPortGatewayIPR").Visible)
                Assert.False(Find(Of Control)(screen, "RearEtherPortGatewayIP").Visible)
            End Using
        End Sub

        <Theory>
        <InlineData("R2N2-SERV2", "95")>
        <InlineData("R2N2-SERV2", "north")>
        <InlineData("R2N2-SERV2S", "-90.5")>
        Public Sub SERV2_LatitudeOutsideItsRange_IsRefused(unitName As String, typed As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim latitude = Find(Of TextBox)(screen, "Latitude")
                ShowPageOf(latitude)
                Assert.Equal("45.5", latitude.Text)
                Raise(latitude, "OnKeyDown", New KeyEventArgs(Keys.D9))
                latitude.Text = typed
                Assert.True(CType(latitude, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                Raise(latitude, "OnLeave", EventArgs.Empty)
                Assert.Equal("45.5", latitude.Text)
                Assert.False(CType(latitude, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
            End Using
        End Sub

        <Theory>
        <InlineData("R2N2-ET10")>
        <InlineData("R2N2-ETHR")>
        Public Sub ET10_AssigningASlot_EnablesItsRowOnly(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim slot1 = Find(Of CheckBox)(screen, "JvtSlot1")
                ShowPageOf(slot1)
                slot1.Checked = True
                Application.DoEvents()
                Assert.False(DisableText(Find(Of Control)(screen, "Vt1")))
                Assert.True(DisableText(Find(Of Control)(screen, "Vt2")))
                slot1.Checked = False
                Application.DoEvents()
                Assert.True(DisableText(Find(Of Control)(screen, "Vt1")))
            End Using
        End Sub

        ''' <summary>
        ''' The configure batch is sorted so the slot assignments (JvtSlotAssigned True) are sent
        ''' after the other writes: two assignments at the front and two other writes end up
        ''' as the other writes, then the assignments.
        ''' </summary>
        <Theory>
        <InlineData("R2N2-ET10")>
        <InlineData("R2N2-ETHR")>
        Public Sub ET10_SortConfig_PutsTheSlotAssignmentsLast(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim assigned As Integer = Global.VALREVEX.Service.Extensions.EntityExtensions.DatapointIndexByName(w.Unit, 0, "JvtSlotAssigned")
                Dim indices As Array = Array.CreateInstance(GetType(Object), 4, 4)
                Dim values As Array = Array.CreateInstance(GetType(Object), 4)
                Dim rows = {assigned, assigned, assigned + 1, assigned + 2}
                Dim vals As Object() = {True, True, "1", "2"}
                For r As Integer = 0 To 3
                    indices.SetValue(r, r, 0)
                    indices.SetValue(0, r, 1)
                    indices.SetValue(rows(r), r, 2)
                    indices.SetValue(r, r, 3)
                    values.SetValue(vals(r), r)
                Next
                screen.GetType().GetMethod("SortConfig", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(screen, New Object() {indices, values})
                Assert.Equal({False, False, True, True}, Enumerable.Range(0, 4).Select(Function(r) CInt(indices.GetValue(r, 2)) = assigned).ToArray())
                Assert.Equal({False, False, True, True}, Enumerable.Range(0, 4).Select(Function(r) TypeOf values.GetValue(r) Is Boolean).ToArray())
            End Using
        End Sub

        <Fact>
        Public Sub IPSU_OpticRate_SetsTheOverheadAllocationsRate()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-IPSU")
                Dim rate = Find(Of ComboBox)(screen, "OpticRate")
                ShowPageOf(rate)
                Dim overhead As Object = Find(Of Control)(screen, "OverheadAlloc")
                Pick(rate, "STM-4")
                Assert.Equal(Global.VALREVEX.VALREVEX.valrevexOverheadAlloc.OpticRates.STM, overhead.OpticRate)
                Pick(rate, "OC-12")
                Assert.Equal(Global.VALREVEX.VALREVEX.valrevexOverheadAlloc.OpticRates.OC, overhead.OpticRate)
                Pick(rate, "Not Provisioned")
                Assert.Equal(Global.VALREVEX.VALREVEX.valrevexOverheadAlloc.OpticRates.None, overhead.OpticRate)
            End Using
        End Sub

        <Fact>
        Public Sub IPSU_LocalIpThatIsNotAnAddress_DisablesTheWebButton()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-IPSU")
                Dim localIP = Find(Of Control)(screen, "LocalIP")
                Dim web = Find(Of Button)(screen, "WebButton")
                localIP.Text = "192.168.10.10"
                Assert.True(web.Enabled)
                localIP.Text = "-"
                Assert.False(web.Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub IPSU2_Dhcp_DisablesTheAddressesToSet()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-IPSU2")
                Dim dhcp = Find(Of CheckBox)(screen, "DHCPEnabled")
                ShowPageOf(dhcp)
                dhcp.Checked = True
                Application.DoEvents()
                Assert.True(DisableText(Find(Of Control)(screen, "SubnetMask")))
                Assert.True(DisableText(Find(Of Control)(screen, "GatewayIP")))
                dhcp.Checked = False
                Application.DoEvents()
                Assert.False(DisableText(Find(Of Control)(screen, "SubnetMask")))
            End Using
        End Sub

        <Fact>
        Public Sub Eth100_Topology_DisablesTheMacOfTheSideItLeavesOut()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH100")
                Dim topology = Find(Of Control)(screen, "Topology1")
                Dim left = Find(Of Control)(screen, "MacLeft")
                Dim right = Find(Of Control)(screen, "MacRight")
                topology.Text = "Linear-L"
                Assert.True(DisableText(right))
                Assert.False(DisableText(left))
                topology.Text = "Linear-R"
                Assert.False(DisableText(right))
                Assert.True(DisableText(left))
                topology.Text = "Off"
                Assert.True(DisableText(right))
                Assert.True(DisableText(left))
            End Using
        End Sub

        <Fact>
        Public Sub Eth100_PortAssignedUnticked_IsConfiguredAsFalse()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH100")
                Dim assigned = Find(Of CheckBox)(screen, "Assigned1")
                ShowPageOf(assigned)
                Assert.True(assigned.Checked)
                w.OpenSession()
                Try
                    assigned.Checked = False
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("False", w.ServiceValue(4, "PortAssigned", 1))
                Finally
                    w.Restore(4, "PortAssigned", "True", 1)
                End Try
            End Using
        End Sub

        ''' <summary>The statistics show the counters of the port picked (each port its own group; the uplink's is 40).</summary>
        <Theory>
        <InlineData("Port3", "3000")>
        <InlineData("Port10", "10000")>
        Public Sub Eth100_PortStatistics_ShowTheCountersOfThePortPicked(port As String, packetsIn As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH100")
                Dim counter = Find(Of Control)(screen, "PktsIn0")
                ShowPageOf(counter)
                Find(Of RadioButton)(screen, port).Checked = True
                WaitForRefresh()
                Assert.Equal(packetsIn, counter.Text)
                Assert.Equal("0", Find(Of Control)(screen, "AlignmentErrors0").Text)
            End Using
        End Sub

        <Fact>
        Public Sub Eth1000_LeftRightButtons_ShowTheLineOfThatSideOnly()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim leftButton = Find(Of RadioButton)(screen, "LeftButton")
                Dim rightButton = Find(Of RadioButton)(screen, "RightButton")
                Dim lineL = Find(Of Control)(screen, "ValrevexGbeLineL")
                Dim lineR = Find(Of Control)(screen, "ValrevexGbeLineR")
                ShowPageOf(leftButton)
                rightButton.Checked = True
                Assert.True(lineR.Visible)
                Assert.False(lineL.Visible)
                leftButton.Checked = True
                Assert.True(lineL.Visible)
                Assert.False(lineR.Visible)
            End Using
        End Sub

        ''' <summary>
        ''' The 018 controls whose ConfigureDone took its end-edit branch under a failure name
        ''' (TsiStm4, TsiOC12; IPAddress's own check-box flag): after a configure that went through the
        ''' control shows unedited, and Undo writes the old value back to the service.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM4", "TsiMain", 6, "CbwPortCfg", "0")>
        <InlineData("R1N2-OC12", "valrevexTsi", 2, "CbwSlot", "0")>
        <InlineData("R2N2-IPSU", "LocalIPtoset", 2, "Local IP to set", "192.168.10.10")>
        Public Sub ConfigureThatWentThrough_LeavesTheControlUnedited_AndUndoWritesTheOldValue(unitName As String, control As String, group As Integer, datapoint As String, old As String)
            Using w As New UnitWindowOnStandIn()
                Dim ctl = Find(Of Control)(w.Open(unitName), control)
                ShowPageOf(ctl)
                w.OpenSession()
                Try
                    Select Case control
                        Case "LocalIPtoset" : Find(Of TextBox)(ctl, "Quad4").Text = "11"
                        Case Else : Pick(Find(Of ComboBox)(ctl, "cbwA"), "Disabled")
                    End Select
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.NotEqual(old, w.ServiceValue(group, datapoint))
                    Assert.False(CType(ctl, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                    Assert.NotEqual(Drawing.Color.Wheat, ctl.BackColor)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(old, w.ServiceValue(group, datapoint))
                Finally
                    w.Restore(group, datapoint, old)
                End Try
            End Using
        End Sub

    End Class

End Namespace
