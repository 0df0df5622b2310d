Namespace UnitScreens

    ''' <summary>
    ''' The optic and sync unit screens in the client's unit window on the service
    ''' stand-in (units R1N2-*): each opens for its unit, shows the unit's values, and a change made
    ''' in it is configured to the stand-in; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class OpticSyncScreensTests

        ''' <summary>Whether a datapoint control of the screen shows its value greyed out ("-").</summary>
        Private Shared Function Greyed(screen As Control, name As String) As Boolean
            Dim c As Object = Find(Of Control)(screen, name)
            Return CBool(c.valrevexDisableText)
        End Function

        <Theory>
        <InlineData("R1N2-DS3", "ds3", "ValrevexComboBox5", "None", "Local")>
        <InlineData("R1N2-ORDW", "ORDW", "Loopback", "None", "Remote")>
        <InlineData("R1N2-LSSYNC", "LSSync", "BaudRate1", "1200", "9600")>
        <InlineData("R1N2-TSYNC", "TSYNC_", "TypeLineLeft", "Enabled", "Disabled")>
        <InlineData("R1N2-JSYNC", "JSync", "OperationMode", "Automatic", "Forced")>
        <InlineData("R1N2-OC1", "OC1", "SyncType", "Internal", "Line")>
        <InlineData("R1N2-TUG3", "TUG3", "OperationMode", "Normal", "Bypass")>
        <InlineData("R1N2-SPEJIF", "spejif", "OperationMode", "Normal", "Test")>
        <InlineData("R1N2-OC3", "OC3", "SyncType", "Internal", "External")>
        <InlineData("R1N2-STM1", "STM1", "SyncType", "Internal", "Line")>
        <InlineData("R1N2-STM16", "Stm16", "SyncType", "Internal", "External")>
        <InlineData("R1N2-OC3CBW", "OC3cbw", "SyncType", "Line", "Companion")>
        <InlineData("R1N2-OC48", "OC48", "SyncType", "Internal", "External")>
        <InlineData("R1N2-OC12B", "OC12b", "SyncType", "Internal", "External")>
        <InlineData("R1N2-OC12", "OC12", "SyncType", "Internal", "External")>
        <InlineData("R1N2-STM4", "STM4", "SyncType", "Internal", "External")>
        <InlineData("R1N2-STM1CBW", "STM1cbw", "SyncType", "Internal", "External")>
        Public Sub UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange(unitName As String, screenName As String, control As String, shown As String, changed As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Assert.Equal(screenName, screen.GetType().Name)
                Assert.Equal(unitName, w.Main.UnitView.Screen.Unit.Name)

                Dim cb As ComboBox = Find(Of ComboBox)(screen, control)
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

        ' ---- The rules of the screens' handlers ----

        <Fact>
        Public Sub DS3_PrbsAnalyzerEnabled_ShowsThePrbsCountersInPlaceOfTheBpvCounters()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-DS3")
                Assert.True(Find(Of Control)(screen, "BpvCount").Visible)
                Assert.False(Find(Of Control)(screen, "PrbsCount").Visible)
                Pick(Find(Of ComboBox)(screen, "AnalyzerMode"), "Enabled")
                Assert.False(Find(Of Control)(screen, "BpvCount").Visible)
                Assert.True(Find(Of Control)(screen, "PrbsCount").Visible)
                Assert.True(Find(Of Control)(screen, "PrbsLock").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub LSSync_PrbsReset_IsOfferedOnlyWhileTheAnalyzerWatchesAPort()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-LSSYNC")
                Dim analyzer = Find(Of ComboBox)(screen, "AnalyzerMode")
                Assert.True(Greyed(screen, "PrbsReset"))
                Pick(analyzer, "Port 2")
                Assert.False(Greyed(screen, "PrbsReset"))
                Pick(analyzer, "Disabled")
                Assert.True(Greyed(screen, "PrbsReset"))
            End Using
        End Sub

        <Fact>
        Public Sub TSYNC_InputType_EnablesPriorityAboveDisabled_AndSsmOnlyForE1()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-TSYNC")
                Dim typeA = Find(Of ComboBox)(screen, "TypeA")
                Pick(typeA, "Disabled")
                Assert.True(Greyed(screen, "PriorityA"))
                Assert.True(Greyed(screen, "SSMA"))
                Pick(typeA, "T1")
                Assert.False(Greyed(screen, "PriorityA"))
                Assert.True(Greyed(screen, "SSMA"))
                Pick(typeA, "E1")
                Assert.False(Greyed(screen, "PriorityA"))
                Assert.False(Greyed(screen, "SSMA"))
                ' The line timing inputs take their SSM only when enabled (tag 2).
                Pick(Find(Of ComboBox)(screen, "TypeLineRight"), "Disabled")
                Assert.True(Greyed(screen, "SSMLineR"))
            End Using
        End Sub

        <Fact>
        Public Sub TSYNC_ForceSource_IsOfferedInForcedMode_AndListsOnlyInputsInUse()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-TSYNC")
                Dim force = Find(Of ComboBox)(screen, "ShelfForceSource")
                Assert.False(Greyed(screen, "ShelfForceSource"))
                Pick(Find(Of ComboBox)(screen, "TypeA"), "-")
                DropDown(force)
                Assert.Equal({"Internal", "Line", "Input B", "Line Left", "Line Right"}, Items(force))
                Pick(Find(Of ComboBox)(screen, "OperationMode"), "Automatic")
                Assert.True(Greyed(screen, "ShelfForceSource"))
            End Using
        End Sub

        <Fact>
        Public Sub JSync_ForceSource_FollowsTheShelfClockStatusAndTheOperationMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-JSYNC")
                Assert.True(Greyed(screen, "ShelfForceSource"))
                Pick(Find(Of ComboBox)(screen, "OperationMode"), "Forced")
                Assert.False(Greyed(screen, "ShelfForceSource"))
                ' The shelf clock status leaving "Locked" takes the forced source away again.
                Find(Of Control)(screen, "ShelfClockStatus").Text = "Holdover"
                Application.DoEvents()
                Assert.True(Greyed(screen, "ShelfForceSource"))
            End Using
        End Sub

        <Fact>
        Public Sub OC1_OpticalUnitOption_ShowsTheOpticsGroups_AndGreysTheSyncStatusByte()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC1")
                Assert.True(Find(Of Control)(screen, "grbOptics").Visible)
                Assert.False(Find(Of Control)(screen, "grbSTS").Visible)
                Assert.True(Greyed(screen, "SyncStatusByte"))
                ' A left-side unit offers the left loopback only.
                Assert.True(Find(Of Control)(screen, "LoopbackLeft").Visible)
                Assert.False(Find(Of Control)(screen, "LoopbackRight").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub OC3_SectionLoss_GreysTheB1Counters_AndStsPathStatusItsB3Counters()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC3")
                Assert.False(Greyed(screen, "B1Ber"))
                Find(Of Control)(screen, "SectionStatus").Text = "LOS"
                Application.DoEvents()
                Assert.True(Greyed(screen, "B1Ber"))
                Assert.True(Greyed(screen, "B1Count"))
                ' STS 2 loses its pointer (tag below 3): its B3 counters only are greyed.
                Find(Of Control)(screen, "Sts2Status").Text = "LOP"
                Application.DoEvents()
                Assert.True(Greyed(screen, "B3Sts2Ber"))
                Assert.False(Greyed(screen, "B3Sts1Ber"))
            End Using
        End Sub

        <Fact>
        Public Sub STM1_SectionAndPathStatus_GreyTheCountersTheyMakeInvalid()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM1")
                Find(Of Control)(screen, "RegSectionStatus").Text = "LOS"
                Application.DoEvents()
                Assert.True(Greyed(screen, "B1Ber"))
                Find(Of Control)(screen, "PathStatus").Text = "LOP"
                Application.DoEvents()
                Assert.True(Greyed(screen, "B3Ber"))
                Assert.True(Greyed(screen, "B3FebeBer"))
                ' Between misconnection and unequipped only the far-end counters are invalid.
                Find(Of Control)(screen, "PathStatus").Text = "RDI-P"
                Application.DoEvents()
                Assert.False(Greyed(screen, "B3Ber"))
                Assert.True(Greyed(screen, "B3FebeBer"))
            End Using
        End Sub

        ''' <summary>The status labels show the served words and numbers as they are (no on/off format).</summary>
        <Fact>
        Public Sub STM1_StatusLabels_ShowTheServedValues()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM1")
                Assert.Equal("OK", Find(Of Control)(screen, "RegSectionStatus").Text)
                Assert.Equal("PRC", Find(Of Control)(screen, "ValrevexLabel1").Text)
                Assert.Equal("38 C", Find(Of Control)(screen, "UnitTemperature").Text)
            End Using
        End Sub

        <Fact>
        Public Sub STM1_RemoteUnit_LoopbackListHoldsOnlyTheRemoteLoopbacks()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM1")
                Dim loopback = Find(Of ComboBox)(screen, "LoopbackMode")
                DropDown(loopback)
                Assert.Equal({"None", "Line"}, Items(loopback))
            End Using
        End Sub

        <Fact>
        Public Sub Stm16_SyncType_OffersTheForcedSsmFromInternal_AndTheCbwReceiveSsmForACbwClock()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM16")
                Dim syncType = Find(Of ComboBox)(screen, "SyncType")
                Pick(syncType, "Line")
                Assert.True(Greyed(screen, "SsmInternal"))
                Assert.True(Greyed(screen, "SsmCbwRcv"))
                Pick(syncType, "CBW C")
                Assert.False(Greyed(screen, "SsmInternal"))
                Assert.False(Greyed(screen, "SsmCbwRcv"))
                Assert.Equal("CBW-C Rcv SSM", Find(Of Control)(screen, "lblSsmCbwRcv").Text)
                Assert.Equal("Force Rcv SSM", Find(Of Control)(screen, "lblSsmInternal").Text)
            End Using
        End Sub

        ''' <summary>
        ''' STM4's and STM1cbw's own SSM handlers (as Stm16's above): Line greys the forced SSM and
        ''' blanks the CBW receive SSM; a CBW clock offers both and shows the SSM the unit receives from
        ''' that clock (the stand-in's SsmRcv alert). STM1cbw also names the clock in its status header.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM4", "CBW C", "PRC", Nothing)>
        <InlineData("R1N2-STM1CBW", "CBW B", "SSU-A", "External CBW Clk B")>
        Public Sub SyncType_OffersTheForcedSsmFromInternal_AndShowsTheSsmReceivedFromTheCbwClock(unitName As String, clock As String, received As String, clockStatus As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim syncType = Find(Of ComboBox)(screen, "SyncType")
                Dim cbwRcv = Find(Of Control)(screen, "SsmCbwRcv")
                Pick(syncType, "Line")
                Assert.True(Greyed(screen, "SsmInternal"))
                Assert.False(cbwRcv.Enabled)
                Assert.Equal("-", cbwRcv.Text)
                Pick(syncType, clock)
                Assert.False(Greyed(screen, "SsmInternal"))
                Assert.True(cbwRcv.Enabled)
                Assert.Equal(received, cbwRcv.Text)
                Assert.Equal("CBW-" & clock.Substring(4) & " Rcv SSM", Find(Of Control)(screen, "lblSsmCbwRcv").Text)
                If clockStatus IsNot Nothing Then Assert.Equal(clockStatus, Find(Of Control)(screen, "lblClk2kExtStatus").Text)
            End Using
        End Sub

        <Fact>
        Public Sub OC3cbw_StsType_ShowsTheStsStatusOnlyForAVtStructuredSts()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC3CBW")
                Dim tabs = Find(Of TabControl)(screen, "MainTabControl")
                tabs.SelectedIndex = 1
                Application.DoEvents()
                Assert.False(Greyed(screen, "Sts2Stat"))
                Pick(Find(Of ComboBox)(screen, "ststype2"), "Bulk")
                Assert.True(Greyed(screen, "Sts2Stat"))
                Assert.False(Greyed(screen, "Sts1Stat"))
            End Using
        End Sub

        <Fact>
        Public Sub OC48_SyncType_OffersTheForcedSsmFromInternal_AndTheCbwReceiveSsmForACbwClock()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC48")
                Dim syncType = Find(Of ComboBox)(screen, "SyncType")
                Pick(syncType, "Line")
                Assert.True(Greyed(screen, "SsmInternal"))
                Assert.True(Greyed(screen, "SsmCbwRcv"))
                Pick(syncType, "CBW E")
                Assert.False(Greyed(screen, "SsmInternal"))
                Assert.False(Greyed(screen, "SsmCbwRcv"))
                Assert.Equal("External CBW Clk E", Find(Of Control)(screen, "lblClk2kExtStatus").Text)
            End Using
        End Sub

        <Fact>
        Public Sub OC12b_StsType_ShowsTheStsStatusOnlyForAVtStructuredSts()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC12B")
                Dim tabs = Find(Of TabControl)(screen, "MainTabControl")
                tabs.SelectedIndex = 1
                Application.DoEvents()
                Assert.False(Greyed(screen, "StsStatus7"))
                Pick(Find(Of ComboBox)(screen, "StsType7"), "Bulk")
                Assert.True(Greyed(screen, "StsStatus7"))
                Assert.False(Greyed(screen, "StsStatus6"))
            End Using
        End Sub

        ''' <summary>
        ''' OC48's STS-3 type alert (tab 5; the unit reports it, it is read-only) of STS-3 group 1
        ''' refreshes that group's three STS-1 labels, Sts4 to Sts6.
        ''' </summary>
        <Fact>
        Public Sub OC48_Sts3TypeOfGroup1_GreysThatGroupsStsLabels()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC48")
                Dim tabs = Find(Of TabControl)(screen, "MainTabControl")
                tabs.SelectedIndex = 5
                WaitForRefresh()
                Assert.False(Greyed(screen, "Sts6"))
                CObj(screen).OnSts3TypeErrorAlert(Nothing, 2, 1)
                Assert.True(Greyed(screen, "Sts4"))
                Assert.True(Greyed(screen, "Sts6"))
                Assert.False(Greyed(screen, "Sts7"))
            End Using
        End Sub

        ''' <summary>
        ''' Stm16 offers Boot for a package while the other package is at version 2 or later,
        ''' whatever its sub-version (Boot is held back only below version 1, or at version 1 with
        ''' sub-version below 98). The unit reports both versions (read-only); each version alert
        ''' reruns its own package's status, which reads the other package's version.
        ''' </summary>
        <Theory>
        <InlineData("OnPackage2VersionAlert", "OnPackage1VersionAlert", "BootPackage1", "Reboot1")>
        <InlineData("OnPackage1VersionAlert", "OnPackage2VersionAlert", "BootPackage2", "Reboot2")>
        Public Sub Stm16_OtherPackageAtVersion2_OffersBoot(firstAlert As String, secondAlert As String, boot As String, reboot As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-STM16")
                ShowPageOf(Find(Of Control)(screen, boot))
                CallByName(screen, firstAlert, CallType.Method, Nothing, 2, 0)
                CallByName(screen, secondAlert, CallType.Method, Nothing, 2, 0)
                Assert.True(Find(Of Control)(screen, boot).Visible)
                Assert.False(Find(Of Control)(screen, reboot).Visible)
            End Using
        End Sub

        ''' <summary>
        ''' The TSI grid (tab 2) of these screens is served its port, slot and CBW mode datapoints:
        ''' CBW port A switched off in the grid is configured to the service (&amp;H81).
        ''' </summary>
        <Theory>
        <InlineData("R1N2-OC12", "valrevexTsi", 2, "CbwSlot")>
        <InlineData("R1N2-STM4", "TsiMain", 6, "CbwPortCfg")>
        <InlineData("R1N2-STM1CBW", "ValrevexTsiSTM1a1", 2, "CbwPort")>
        <InlineData("R1N2-OC3CBW", "ValrevexTsiOC3a1", 2, "CbwPort")>
        Public Sub Tsi_CbwPortADisabled_IsConfigured(unitName As String, tsi As String, group As Integer, datapoint As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 2
                Application.DoEvents()
                Dim grid = Find(Of Control)(screen, tsi)
                Assert.True(grid.Enabled)
                w.OpenSession()
                Try
                    Pick(Find(Of ComboBox)(grid, "cbwA"), "Disabled")
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("129", w.ServiceValue(group, datapoint))
                Finally
                    w.Restore(group, datapoint, "0")
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' A configure of the TSI grid (tab 2) reported as failed leaves the edit pending and drops the
        ''' undo entry it pushed, from both stacks, so a later Undo sends nothing of the failed write.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-OC12", "valrevexTsi")>
        <InlineData("R1N2-STM4", "TsiMain")>
        <InlineData("R1N2-STM1CBW", "ValrevexTsiSTM1a1")>
        <InlineData("R1N2-OC3CBW", "ValrevexTsiOC3a1")>
        Public Sub Tsi_FailedConfigure_DropsItsUndoEntry(unitName As String, tsi As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 2
                Application.DoEvents()
                Dim grid = Find(Of Control)(screen, tsi)
                Dim ctrl = CType(grid, Global.VALREVEX.VALREVEX.DatapointCustomControl)
                Pick(Find(Of ComboBox)(grid, "cbwA"), "Disabled")
                Dim values As Array = Nothing, indices As Array = Nothing
                ctrl.Configure(False, values, indices)
                Assert.NotEqual(Of Short)(0, ctrl.UndoCount)
                ctrl.ConfigureDone(Global.VALREVEX.ConfigureResult.Failed)
                Assert.True(ctrl.IsEdited)
                ctrl.Undo(values, indices)
                Assert.Null(values)
            End Using
        End Sub

        ''' <summary>
        ''' STM1cbw's and OC3cbw's TSI grids (tab 2) served CBW port A in slot mode with slot 1 allowed and
        ''' bits 4-5 clear (9, a count of six slots where the port holds four), every slot free and, on
        ''' OC3cbw, STS-1 #1 bulk: slot 1's context menu opens without an error, offering to connect the
        ''' slot and not to clear the port.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM1CBW", "ValrevexTsiSTM1a1")>
        <InlineData("R1N2-OC3CBW", "ValrevexTsiOC3a1")>
        Public Sub CbwTsi_PortCountingSixSlots_SlotMenuOpens(unitName As String, gridName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 2
                Application.DoEvents()
                Dim grid = Find(Of Control)(screen, gridName)
                Dim errors As New List(Of String)
                AddHandler CType(grid, Global.VALREVEX.VALREVEX.valrevexCustomControl).OnError, Sub(ex, comment) errors.Add(comment & ": " & ex.Message)
                Dim group = w.Unit.Groups()(2)
                Dim data = group.DatapointsValues()
                Dim cbwPort = CType(CType(data.GetValue(group.DatapointIndexByName("CbwPort")), Array).Clone(), Array)
                cbwPort.SetValue("9", 0)
                data.SetValue(cbwPort, group.DatapointIndexByName("CbwPort"))
                If unitName = "R1N2-OC3CBW" Then
                    Dim stsType = CType(CType(data.GetValue(group.DatapointIndexByName("StsTypeX")), Array).Clone(), Array)
                    stsType.SetValue("0", 0)
                    data.SetValue(stsType, group.DatapointIndexByName("StsTypeX"))
                End If
                CType(grid, Global.VALREVEX.VALREVEX.DatapointCustomControl).RefreshFromArray(data)
                Dim slot1 = Find(Of Control)(grid, "pnlTsi").Controls.Cast(Of Control)().Single(Function(c) c.TabIndex = 1000)
                Dim menu = OpenContextMenu(slot1, 1)
                Assert.Empty(errors)
                Assert.True(menu.MenuItems(0).Enabled)     ' Connect CBW-A, Slot 1 to
                Assert.False(menu.MenuItems(3).Enabled)    ' Clear CBW-A
            End Using
        End Sub

        ''' <summary>
        ''' OC3cbw's TSI grid (tab 2): CBW port A switched off and the table cleared (Clear All VT
        ''' Connections) are configured together, the port (&amp;H81) and the clear on the table's init
        ''' datapoint (VtBulk).
        ''' </summary>
        <Fact>
        Public Sub OC3cbw_TsiCleared_WithCbwPortADisabled_ConfiguresBoth()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC3CBW")
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 2
                Application.DoEvents()
                Dim grid = Find(Of Control)(screen, "ValrevexTsiOC3a1")
                Dim errors As New List(Of String)
                AddHandler CType(grid, Global.VALREVEX.VALREVEX.valrevexCustomControl).OnError, Sub(ex, comment) errors.Add(comment & ": " & ex.Message)
                Dim cells As New List(Of Control)
                Dim collect As Action(Of Control) = Sub(c)
                                                        cells.Add(c)
                                                        For Each child As Control In c.Controls
                                                            collect(child)
                                                        Next
                                                    End Sub
                collect(grid)
                Dim vt1 = cells.First(Function(c) c.TabIndex = 0 AndAlso c.ContextMenu IsNot Nothing AndAlso c.ContextMenu.MenuItems.Count = 9)
                w.OpenSession()
                Try
                    Pick(Find(Of ComboBox)(grid, "cbwA"), "Disabled")
                    ClickMenuPath(OpenContextMenu(vt1, 1), "8")
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("129", w.ServiceValue(2, "CbwPort"))
                    Assert.Equal("1", w.ServiceValue(2, "VtBulk"))
                    Assert.Empty(errors)
                Finally
                    w.Restore(2, "CbwPort", "0")
                    w.Restore(2, "VtBulk", "0")
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' CBW port A of the TSI grid (tab 2) put in a slot mode: a free slot is connected to a free bulk
        ''' STS-1 through the slot's context menu (menu paths of item indices, one per opening), configured
        ''' and read back, and Undo puts the free slot back. OC12's grid draws a slot as a label (TabIndex
        ''' 999 + slot), OC12b's and OC48's as a row of the port's slot column; OC48's mode change leaves
        ''' the slots VT structured, so slot 4's structure is set to a bulk STS-1 first.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-OC12", "valrevexTsi", "cbwA", "CBW-4", "", 2, "0", 2, "SpePort", 0, "25", "15")>
        <InlineData("R1N2-OC12B", "TsiMain", "CbwCombo", "CbwDig", "PortSlot", 2, "0", 1, "SlotA", 1, "0", "255")>
        <InlineData("R1N2-OC48", "TsiMain", "CbwCombo", "CBW3", "PortSlot", 4, "0/2;2/1/0/0", 1, "SlotA", 3, "257", "255")>
        Public Sub Tsi_FreeCbwSlot_IsConnectedToABulkSts1_AndUndone(unitName As String, tsi As String, combo As String, mode As String, slotColumn As String, row As Integer,
                                                                     menuPaths As String, group As Integer, datapoint As String, item As Integer, connected As String, free As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 2
                Application.DoEvents()
                Dim grid = Find(Of Control)(screen, tsi)
                Dim port = If(slotColumn = "", grid, Find(Of Control)(grid, "PortA"))
                Pick(Find(Of ComboBox)(port, combo), mode)
                Dim slot As Object = If(slotColumn = "", Find(Of Control)(grid, "pnlTsi").Controls.Cast(Of Control)().Single(Function(c) c.TabIndex = 999 + row), Find(Of Control)(port, slotColumn))
                w.OpenSession()
                Try
                    For Each path In menuPaths.Split(";"c)
                        ClickMenuPath(OpenContextMenu(CType(slot, Control), If(slotColumn = "", 1, CInt(slot.ItemHeight * (row - 0.5)))), path)
                    Next
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(connected, w.ServiceValue(group, datapoint, item))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(free, w.ServiceValue(group, datapoint, item))
                Finally
                    w.Restore(group, datapoint, free, item)
                End Try
            End Using
        End Sub

        ''' <summary>OC3's and STM1's TSI: Clear Table (its context menu) is configured as the one clear command.</summary>
        <Theory>
        <InlineData("R1N2-OC3", "valrevexTsiOc3")>
        <InlineData("R1N2-STM1", "ValrevexTsiSTM11")>
        Public Sub Tsi_ClearTable_IsConfigured(unitName As String, tsi As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim grid = Find(Of Control)(screen, tsi)
                Find(Of TabControl)(screen, "MainTabControl").SelectedTab = CType(grid.Parent, TabPage)
                Application.DoEvents()
                w.OpenSession()
                Try
                    Dim clear = grid.GetType().GetProperty("ClearTable", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                    CType(clear.GetValue(grid), MenuItem).PerformClick()
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("True", w.ServiceValue(1, "ClrTsiCfg"))
                Finally
                    w.Restore(1, "ClrTsiCfg", "False")
                End Try
            End Using
        End Sub

        <Fact>
        Public Sub OC12_StsType_ShowsTheStsStatusOnlyForAVtStructuredSts()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC12")
                Dim tabs = Find(Of TabControl)(screen, "MainTabControl")
                tabs.SelectedIndex = 1
                Application.DoEvents()
                Assert.False(Greyed(screen, "StsStatus12"))
                Pick(Find(Of ComboBox)(screen, "StsType12"), "Bulk")
                Assert.True(Greyed(screen, "StsStatus12"))
                Assert.False(Greyed(screen, "StsStatus11"))
            End Using
        End Sub

        <Fact>
        Public Sub OC3cbw_SectionAndStsPathStatus_GreyTheCountersTheyMakeInvalid()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-OC3CBW")
                ' The Errors tab (5) reads the section, line and STS path status with their counters.
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 5
                Application.DoEvents()
                Assert.False(Greyed(screen, "BerS"))
                Find(Of Control)(screen, "StsSection").Text = "LOS"
                Application.DoEvents()
                Assert.True(Greyed(screen, "BerS"))
                Assert.True(Greyed(screen, "CvS"))
                ' STS 2 with a remote defect (tag 3): its near-end counters stay, its far-end ones are greyed.
                Find(Of Control)(screen, "Sts2").Text = "RDI"
                Application.DoEvents()
                Assert.False(Greyed(screen, "BerP2"))
                Assert.True(Greyed(screen, "BerPfe2"))
                Assert.False(Greyed(screen, "BerPfe1"))
            End Using
        End Sub

    End Class

End Namespace
