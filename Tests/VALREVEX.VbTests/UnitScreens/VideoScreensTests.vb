Imports VALREVEX.VALREVEX

Namespace UnitScreens

    ''' <summary>
    ''' The video unit screens, each opened by the client's unit window on its unit of the
    ''' service stand-in (R2N3-OCUDP, R2N3-VM40, ...): the screen shows the unit's values, a change
    ''' made in it is configured to the stand-in and reads back; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class VideoScreensTests

        Private Shared Function Disabled(ctl As Control) As Boolean
            Return CBool(CallByName(ctl, "valrevexDisableText", CallType.Get))
        End Function

        <Theory>
        <InlineData("R2N3-OCUDP", "Ocudp", "Rate", "9.6 kb/s", "19.2 kb/s")>
        <InlineData("R2N3-VM40", "VM40", "SyncMode", "Internal", "Line Left")>
        <InlineData("R2N3-VM10", "VM10", "Sync", "Internal", "Line Right")>
        <InlineData("R2N3-VIDEO_O", "VIDEO_O", "VideoSourceBoot", "BNC", "Y/C")>
        <InlineData("R2N3-VIDEO_I", "VIDEO_I", "VideoSourceForce", "BNC", "Y/C")>
        <InlineData("R2N3-VID4", "Vid4", "ValrevexComboBox2", "Off", "On")>
        Public Sub UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange(unitName As String, screenName As String, control As String, shown As String, changed As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Assert.Null(w.Main.UnitView.LastError)
                Assert.Equal(screenName, screen.GetType().Name)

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
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(changed, w.ServiceValue(group, name, item))
                    Assert.Equal(changed, cb.Text)
                Finally
                    w.Restore(group, name, shown, item)
                End Try
            End Using
        End Sub

        ' ---- Ocudp ----

        <Fact>
        Public Sub Ocudp_AddressableCleared_GreysTheAddressFields()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-OCUDP")
                Dim addressable = Find(Of CheckBox)(screen, "Addressable")
                Assert.True(addressable.Checked)
                Assert.False(Disabled(Find(Of Control)(screen, "CircuitAddress")))
                addressable.Checked = False
                Assert.True(Disabled(Find(Of Control)(screen, "CircuitAddress")))
                Assert.True(Disabled(Find(Of Control)(screen, "FarAddress")))
                Assert.True(Disabled(Find(Of Control)(screen, "RcvdAddress")))
                Assert.False(Find(Of Control)(screen, "lblCircuitAddress").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub Ocudp_PrbsReset_WorksOnlyWhileTheAnalyzerIsEnabled()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-OCUDP")
                Dim reset = Find(Of Control)(screen, "PrbsReset")
                Assert.False(reset.Enabled)
                Pick(Find(Of ComboBox)(screen, "AnalyzerMode"), "Enabled")
                Assert.True(reset.Enabled)
                Assert.False(Disabled(Find(Of Control)(screen, "PrbsResult")))
            End Using
        End Sub

        <Fact>
        Public Sub Ocudp_ReceivedAddress4096_ShowsAisInItsPlace()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-OCUDP")
                Dim rcvd = Find(Of Control)(screen, "RcvdAddress")
                Dim ais = Find(Of Control)(screen, "AIS")
                Assert.True(rcvd.Visible)
                Assert.False(ais.Visible)
                rcvd.Text = "4096"
                Assert.False(rcvd.Visible)
                Assert.True(ais.Visible)
            End Using
        End Sub

        ' ---- VM40 ----

        <Fact>
        Public Sub VM40_VportEnableCleared_GreysThatVportsRowOnly()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM40")
                Dim enable2 = Find(Of CheckBox)(screen, "PortVp2")
                Assert.True(enable2.Checked)
                enable2.Checked = False
                Assert.True(Disabled(Find(Of Control)(screen, "Vp2stat")))
                Assert.True(Disabled(Find(Of Control)(screen, "VpUsageIn2")))
                Assert.False(Disabled(Find(Of Control)(screen, "Vp1stat")))
                Assert.False(Disabled(Find(Of Control)(screen, "Vp3stat")))
                enable2.Checked = True
                Assert.False(Disabled(Find(Of Control)(screen, "Vp2stat")))
            End Using
        End Sub

        <Fact>
        Public Sub VM40_LineEnableCleared_GreysThatSidesRow()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM40")
                Find(Of CheckBox)(screen, "PortSpeRight").Checked = False
                Assert.True(Disabled(Find(Of Control)(screen, "Rstat")))
                Assert.True(Disabled(Find(Of Control)(screen, "Rtestout")))
                Assert.False(Disabled(Find(Of Control)(screen, "Lstat")))
            End Using
        End Sub

        <Fact>
        Public Sub VM40_UsageMenu_SwitchesBetweenPercentAndMbs()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM40")
                Dim mode = Find(Of Label)(screen, "lblUsageMode")
                Dim pct = Find(Of Control)(screen, "VpUsageIn1")
                Dim mbs = Find(Of Control)(screen, "VpUsageInMbs1")
                Assert.Equal("Usage (%)", mode.Text)
                mode.ContextMenu.MenuItems(0).PerformClick()   ' Show Usage as Mb/s
                Assert.Equal("Usage (Mb/s)", mode.Text)
                Assert.False(pct.Visible)
                Assert.True(mbs.Visible)
                mode.ContextMenu.MenuItems(1).PerformClick()   ' Show Usage as %
                Assert.True(pct.Visible)
                Assert.False(mbs.Visible)
            End Using
        End Sub

        ' ---- VIDEO_O ----

        <Fact>
        Public Sub VIDEO_O_PalSignal_ShowsThePalFrameRates()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VIDEO_O")
                Dim bootNtsc = Find(Of Control)(screen, "FrameRateBootNTSC")
                Dim bootPal = Find(Of Control)(screen, "FrameRateBootPAL")
                Assert.True(bootNtsc.Visible)
                Assert.False(bootPal.Visible)
                Find(Of RadioButton)(screen, "Pal").Checked = True
                Assert.False(bootNtsc.Visible)
                Assert.True(bootPal.Visible)
                Assert.True(Find(Of Control)(screen, "FrameRateWantedPAL").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub VIDEO_O_BootVideoOff_GreysTheBootVideoSettings()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VIDEO_O")
                Dim bitRate = Find(Of Control)(screen, "BitRateBoot")
                Assert.False(Disabled(bitRate))
                Pick(Find(Of ComboBox)(screen, "VideoBootEnabled"), "Off")
                Assert.True(Disabled(bitRate))
                Assert.True(Disabled(Find(Of Control)(screen, "InterlacedBoot")))
                Assert.False(Disabled(Find(Of Control)(screen, "BitRateWanted")))
            End Using
        End Sub

        <Fact>
        Public Sub VIDEO_O_CaptionIndentChanged_ReplacesTheLinesIndent()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VIDEO_O")
                Dim cc1 = Find(Of Control)(screen, "CC1")
                ShowPageOf(cc1)
                Assert.Equal("0", cc1.Text)
                Dim indent = Find(Of Control)(screen, "CC1Left")
                indent.Text = "3"
                indent.Text = "5"
                Assert.Equal("     0", cc1.Text)
            End Using
        End Sub

        ' ---- VIDEO_I ----

        <Fact>
        Public Sub VIDEO_I_PalSignal_ShowsThePalFrameRate()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VIDEO_I")
                Dim ntsc = Find(Of Control)(screen, "FrameRateForceNTSC")
                Dim pal = Find(Of Control)(screen, "FrameRateForcePAL")
                Find(Of RadioButton)(screen, "Ntsc").Checked = True
                Assert.True(ntsc.Visible)
                Assert.False(pal.Visible)
                Find(Of RadioButton)(screen, "Pal").Checked = True
                Assert.False(ntsc.Visible)
                Assert.True(pal.Visible)
            End Using
        End Sub

        ' ---- Vid4 ----

        <Fact>
        Public Sub Vid4_UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange()
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open("R2N3-VID4")
                Assert.Null(w.Main.UnitView.LastError)
                Assert.Equal("Vid4", screen.GetType().Name)
                Assert.Equal("39 C", Find(Of Control)(screen, "UnitTemperature").Text)

                Find(Of TabControl)(screen, "tabVIO4").SelectedIndex = 1
                Dim loopback = Find(Of ComboBox)(screen, "Loopback")
                For i As Integer = 1 To 50
                    Application.DoEvents()
                    If loopback.Text = "Off" Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.Equal("Off", loopback.Text)
                w.OpenSession()
                Try
                    Pick(loopback, "On")
                    Assert.True(w.Main.UnitView.Screen.CanConfigure)
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("On", w.ServiceValue(0, "Loopback"))
                Finally
                    w.Restore(0, "Loopback", "Off")
                End Try
            End Using
        End Sub

        <Fact>
        Public Sub Vid4_BroadcastChosen_EnablesTheMultiplierInsteadOfTheFarVna()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VID4")
                Find(Of TabControl)(screen, "tabVIO4").SelectedIndex = 4
                For i As Integer = 1 To 50
                    Application.DoEvents()
                    If Find(Of RadioButton)(screen, "rbVnaSB1").Checked Then Exit For
                    Threading.Thread.Sleep(100)
                Next
                Assert.True(Find(Of RadioButton)(screen, "rbVnaSB1").Checked)
                Find(Of RadioButton)(screen, "rbBroadcastSB1").Checked = True
                Assert.True(Disabled(Find(Of Control)(screen, "FarVnaNumSB1")))
                Assert.False(Disabled(Find(Of Control)(screen, "FarVnaMultSB1")))
                Assert.False(Disabled(Find(Of Control)(screen, "FarVportBrdcSB1")))
                Assert.False(Disabled(Find(Of Control)(screen, "FarVnaNumSB2")))
            End Using
        End Sub

        ' ---- VM10 ----

        ''' <summary>Selects a tab and waits until one of its fields shows the unit's value.</summary>
        Private Shared Sub SelectTab(screen As Control, index As Integer, shownField As String)
            Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = index
            For i As Integer = 1 To 50
                Application.DoEvents()
                If Find(Of Control)(screen, shownField).Text <> "-" Then Exit For
                Threading.Thread.Sleep(100)
            Next
        End Sub

        <Fact>
        Public Sub VM10_JifPortSource_IsShownAsRingNodePort()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM10")
                Assert.Equal("2/1/L", Find(Of Label)(screen, "SourceL").Text)
            End Using
        End Sub

        <Fact>
        Public Sub VM10_SlotCleared_GreysItsVtRowsOnBothSides()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM10")
                SelectTab(screen, 1, "JvtStatus1L")
                Dim slot3 = Find(Of CheckBox)(screen, "Slot3")
                Assert.True(slot3.Checked)
                Assert.False(Disabled(Find(Of Control)(screen, "JvtStatus3R")))
                slot3.Checked = False
                Assert.True(Disabled(Find(Of Control)(screen, "JvtStatus3L")))
                Assert.True(Disabled(Find(Of Control)(screen, "JvtStatus3R")))
                Assert.True(Disabled(Find(Of Control)(screen, "JvtLBer3R")))
                Assert.False(Disabled(Find(Of Control)(screen, "JvtStatus2L")))
            End Using
        End Sub

        <Fact>
        Public Sub VM10_VtStatus_DecidesWhichBerFieldsOfThatSlotAreShown()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM10")
                SelectTab(screen, 1, "JvtStatus1L")
                Dim status = Find(Of Control)(screen, "JvtStatus2L")
                status.Text = "LOP"
                Assert.True(Disabled(Find(Of Control)(screen, "JvtLBer2L")))
                Assert.True(Disabled(Find(Of Control)(screen, "JvtFCnt2L")))
                status.Text = "FE"
                Assert.False(Disabled(Find(Of Control)(screen, "JvtLBer2L")))
                Assert.True(Disabled(Find(Of Control)(screen, "JvtFCnt2L")))
                Assert.False(Disabled(Find(Of Control)(screen, "JvtLBer2R")))
            End Using
        End Sub

        <Fact>
        Public Sub VM10_ShowVt_OffersOnlyTheAssignedSlots()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N3-VM10")
                w.OpenSession()
                Try
                    w.Restore(15, "SlotAssigned", "0", 0)
                    SelectTab(screen, 2, "Jvt1L")
                    For i As Integer = 1 To 50
                        If Not Find(Of RadioButton)(screen, "Jvt1L").Enabled Then Exit For
                        Threading.Thread.Sleep(100)
                        Application.DoEvents()
                    Next
                    Assert.False(Find(Of RadioButton)(screen, "Jvt1L").Enabled)
                    Assert.False(Find(Of RadioButton)(screen, "Jvt1R").Enabled)
                    Dim jvt2L = Find(Of RadioButton)(screen, "Jvt2L")
                    Assert.True(jvt2L.Enabled)
                    Assert.True(jvt2L.Checked)
                    Assert.True(Find(Of Control)(screen, "jvtDataTable").Visible)
                Finally
                    w.Restore(15, "SlotAssigned", "1", 0)
                End Try
            End Using
        End Sub

    End Class

End Namespace
