Namespace UnitScreens

    ''' <summary>
    ''' The voice and data channel unit screens in the client's unit window on the
    ''' service stand-in (units R2N1-*): each opens for its unit, shows the unit's values, and a
    ''' change made in it is configured to the stand-in; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class VoiceDataScreensTests

        ''' <summary>Selects the tab page a control sits on (the screen loads that page's controls).</summary>
        Private Shared Sub ShowPageOf(ctrl As Control)
            Dim page As Control = ctrl
            Do Until TypeOf page Is TabPage
                page = page.Parent
            Loop
            CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
            Application.DoEvents()
        End Sub

        ''' <summary>A stand-in option 5 4WVF unit that holds the groups of the given option 4 unit.</summary>
        Private Shared Function Option5UnitLike(option4 As Global.VALREVEX.Service.Data.IUnit) As Global.VALREVEX.VbTests.Controls.StandInUnit
            Dim option5 As New Global.VALREVEX.VbTests.Controls.StandInUnit()
            Dim oid = option4.VendorType.ToString().Replace(".216.4.", ".216.5.")
            GetType(Global.VALREVEX.VbTests.Controls.StandInUnit).GetField("_VendorType", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).SetValue(option5, New Lextm.SharpSnmpLib.ObjectIdentifier(oid))
            option5.GroupList.AddRange(option4.Groups())
            Return option5
        End Function

        ''' <summary>As the window moves to the next unit of the screen's kind: the unit is set, then the screen woken.</summary>
        Private Shared Sub ShowNextUnit(screen As Control, unit As Global.VALREVEX.Service.Data.IUnit)
            CType(screen, Global.VALREVEX.IUnitCustomControl).Unit = unit
            CType(screen, Global.VALREVEX.IUnitCustomControl).Awake()
            Application.DoEvents()
        End Sub

        <Theory>
        <InlineData("R2N1-PLVF", "PLVF", "Loopback", "None", "Local")>
        <InlineData("R2N1-ATUX", "ATUX", "TimerMode1", "0-5 V", "4-20 mA")>
        <InlineData("R2N1-FXO", "FXO", "Impedance", "600 Ohm", "900 Ohm")>
        <InlineData("R2N1-2WVF", "_2WVF", "Impedance", "600 Ohm", "Complex")>
        <InlineData("R2N1-64K_G703", "_64K_G703", "PortMode", "Normal", "Loopback")>
        <InlineData("R2N1-ATUR", "ATUR", "TimerMode1", "0-5 V", "0-10 V")>
        <InlineData("R2N1-FXS", "FXS", "Loopback", "None", "Remote")>
        <InlineData("R2N1-DTTX", "DTTX", "Channel", "1", "7")>
        <InlineData("R2N1-HS", "HS", "LinkMode", "Normal", "Loopback")>
        <InlineData("R2N1-NX64", "NX64", "PortMode", "Normal", "Loopback")>
        <InlineData("R2N1-DTTR", "DTTR", "Timer1", "Disabled", "Enabled")>
        <InlineData("R2N1-NX64F", "NX64F", "Channel3", "1", "9")>
        <InlineData("R2N1-LS", "LS", "PortMode1", "Normal", "Loopback")>
        <InlineData("R2N1-4WVF08", "_4WVF08", "Loopback1", "None", "Local")>
        <InlineData("R2N1-FXS32", "FXS32", "ImpedanceA", "600 Ohm", "900 Ohm")>
        <InlineData("R2N1-4WVF", "_4WVF", "Access1", "Normal", "Split")>
        <InlineData("R2N1-DTT", "DTT", "Channel", "1", "12")>
        <InlineData("R2N1-FXO42", "FXO42", "ImpedanceA", "600 Ohm", "Complex")>
        <InlineData("R2N1-4WVF28", "_4WVF28", "Loopback1", "None", "Remote")>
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
                    ' The configured value shows unedited; Undo, not Configure, is offered and writes the old value back.
                    Assert.False(CType(cb, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                    Assert.NotEqual(Drawing.Color.Wheat, cb.BackColor)
                    Assert.False(w.Main.UnitView.Screen.CanConfigure)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(shown, w.ServiceValue(group, name, item))
                Finally
                    w.Restore(group, name, shown, item)
                End Try
            End Using
        End Sub

        <Theory>
        <InlineData("R2N1-HS", "Addressable", "Disabled")>
        <InlineData("R2N1-2WVF", "clrSigTest", "Enabled")>
        <InlineData("R2N1-4WVF", "Addressable", "Disabled")>
        <InlineData("R2N1-4WVF08", "Addressable1", "Disabled")>
        <InlineData("R2N1-64K_G703", "EnableChannelMismatch", "Enabled")>
        <InlineData("R2N1-NX64", "EnableChannelMismatch", "Enabled")>
        <InlineData("R2N1-NX64F", "EnableChannelMismatch", "Enabled")>
        <InlineData("R2N1-LS", "PrbsReset", "Enabled")>
        <InlineData("R2N1-DTT", "TripCircuitEnabledR2", "Enabled")>
        <InlineData("R2N1-DTTR", "FetConfig4", "Enabled")>
        <InlineData("R2N1-DTTX", "AckButton", "Enabled")>
        <InlineData("R1N1-CIO", "CctMode2", "Inverted")>
        Public Sub UnitWindow_ATickedCheckBox_IsConfiguredAndReadBack(unitName As String, control As String, ticked As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Dim check As CheckBox = Find(Of CheckBox)(screen, control)
                ShowPageOf(check)
                Dim dp As Object = check
                Dim group As Integer = CInt(dp.valrevexGrpIndex) - 1
                Dim name As String = CStr(dp.valrevexDpName)
                Dim item As Integer = CInt(dp.valrevexDpArrayIndex)
                Dim shown As String = w.ServiceValue(group, name, item)
                w.OpenSession()
                Try
                    check.Checked = Not check.Checked
                    Assert.True(CType(check, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(ticked, w.ServiceValue(group, name, item))
                    Assert.False(CType(check, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                    Assert.True(w.Main.UnitView.Screen.CanUndo)
                Finally
                    w.Restore(group, name, shown, item)
                End Try
            End Using
        End Sub

        <Fact>
        Public Sub NX64_ChannelGridSlot_IsConfiguredAndReadBack()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("LOCAL-NX64")   ' the grid is read-only on a remote unit
                w.OpenSession()
                Try
                    Pick(Find(Of ComboBox)(screen, "Rate"), "128 kb/s")   ' tag 2: two slots
                    Dim slot2 = Find(Of ComboBox)(Find(Of Control)(screen, "Channels"), "Channel2")
                    slot2.SelectedIndex = 5
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("5", w.ServiceValue(0, "Channel", 1))
                    Assert.Equal("-", w.ServiceValue(0, "Channel", 2))
                Finally
                    w.Restore(0, "Channel", "-", 1)
                    w.Restore(0, "Rate", "56")
                End Try
            End Using
        End Sub

        ' ---- The rules of the screens' handlers ----

        <Fact>
        Public Sub ATUX_RangeNotInUse_DisablesThatInputsReadings()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-ATUX")
                Dim atoD1 = Find(Of Control)(screen, "AtoD1")
                Assert.NotEqual("-", atoD1.Text)
                Pick(Find(Of ComboBox)(screen, "TimerMode1"), "Not In Use")
                Assert.Equal("-", atoD1.Text)
                Assert.Equal("-", Find(Of Control)(screen, "TestStatus1").Text)
                Assert.NotEqual("-", Find(Of Control)(screen, "AtoD2").Text)
            End Using
        End Sub

        <Fact>
        Public Sub ATUR_RangeNotInUse_DisablesThatCircuitsTripStatus()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-ATUR")
                Pick(Find(Of ComboBox)(screen, "TimerMode2"), "Not In Use")
                Assert.Equal("-", Find(Of Control)(screen, "TripStatus2").Text)
                Assert.NotEqual("-", Find(Of Control)(screen, "TripStatus1").Text)
            End Using
        End Sub

        <Fact>
        Public Sub FXO_TestSignallingList_HoldsOnlyTheSelectedModesValues()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXO")
                Dim xmt = Find(Of ComboBox)(screen, "XmtTestSig")
                DropDown(xmt)
                Assert.Equal({"-", "LS Idle", "LS Seize"}, Items(xmt))
                Pick(Find(Of ComboBox)(screen, "SignallingMode"), "GS")
                DropDown(xmt)
                Assert.Equal({"-", "GS Idle", "GS Seize"}, Items(xmt))
            End Using
        End Sub

        <Fact>
        Public Sub FXO_TransmitLevelOutsideTheScreensRange_IsRefused()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXO")
                Dim level = Find(Of NumericUpDown)(screen, "XmtLevel")   ' -14.0 to 6.0 dB
                w.OpenSession()
                level.Value = 10D
                Application.DoEvents()
                Assert.Equal(-14D, level.Value)
                Assert.Equal(Global.VALREVEX.ConfigureResult.NoChange, w.Main.UnitView.Configure(False))
                Assert.Equal("-14.0", w.ServiceValue(0, "XmtLevel"))
            End Using
        End Sub

        ''' <summary>A configure that the screen's check rolls back leaves nothing to write, and the toolbar says so.</summary>
        <Fact>
        Public Sub FXO_ReceiveLevelOutsideTheUnitsRange_RolledBackAndConfigureNoLongerOffered()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXO")
                Dim level = Find(Of NumericUpDown)(screen, "RcvLevel")   ' -20.0 to 2.0 dB
                Dim tools = Find(Of ToolStrip)(w.Main, "UnitTools")
                w.OpenSession()
                level.Value = 50D
                Application.DoEvents()
                Assert.True(tools.Items(0).Enabled)
                Assert.Equal(Global.VALREVEX.ConfigureResult.NoChange, w.Main.UnitView.Configure(False))
                Assert.Equal(-20D, level.Value)
                Assert.False(tools.Items(0).Enabled)   ' Configuration
                Assert.False(tools.Items(2).Enabled)   ' Cancel
            End Using
        End Sub

        <Fact>
        Public Sub _2WVF_OptionAbove4_EnablesTheSignallingControls()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-2WVF")   ' option 5
                Assert.True(Find(Of Control)(screen, "SignallingMode").Enabled)
                Assert.True(Find(Of Control)(screen, "XmtSigTestMode").Enabled)
                Assert.True(Find(Of Control)(screen, "grbSignalSetup").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub _64K_G703_ResetCount_WorksOnlyWhileTheAnalyzerIsEnabled()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-64K_G703")
                Dim reset = Find(Of Control)(screen, "PrbsReset")
                Assert.False(reset.Enabled)
                Pick(Find(Of ComboBox)(screen, "AnalyzerMode"), "Enabled")
                Assert.True(reset.Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub FXS_ReceiveTestSignallingList_FollowsTheSignallingMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXS")
                Pick(Find(Of ComboBox)(screen, "SignallingMode"), "GS")
                Dim rcv = Find(Of ComboBox)(screen, "RcvTestSig")
                DropDown(rcv)
                Assert.Equal({"-", "GS Idle", "GS Seize"}, Items(rcv))
                ' A remote unit has no ringing settings, whatever the mode.
                Assert.Equal("-", Find(Of Control)(screen, "RingCadence").Text)
            End Using
        End Sub

        <Fact>
        Public Sub DTTX_ATrippedCircuit_ShowsTheAckButton()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-DTTX")
                Dim ack = Find(Of Control)(screen, "AckButton")
                Assert.False(ack.Visible)
                Dim trip = Find(Of Control)(screen, "TripStatus3")
                trip.BackColor = System.Drawing.Color.Orange
                trip.Text = "Tripped"
                Assert.True(ack.Visible)
            End Using
        End Sub

        <Fact>
        Public Sub HS_ResetCount_IsDisabledWhileTheAnalyzerIsDisabled()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-HS")
                Dim reset = Find(Of Control)(screen, "PrbsReset")
                Assert.True(reset.Enabled)
                Pick(Find(Of ComboBox)(screen, "AnalyzerMode"), "Disabled")
                Assert.False(reset.Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub HS_OptionAbove2_EnablesTheCircuitAddress()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-HS")   ' option 3
                Assert.True(Find(Of Control)(screen, "Addressable").Enabled)
                Assert.True(Find(Of Control)(screen, "MyAddress").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub NX64_ARateOfSeveralChannels_TurnsTheMismatchCheckOn()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-NX64")
                Dim check = Find(Of CheckBox)(screen, "EnableChannelMismatch")
                Assert.False(check.Checked)
                Pick(Find(Of ComboBox)(screen, "Rate"), "128 kb/s")
                Assert.True(check.Checked)
            End Using
        End Sub

        <Fact>
        Public Sub NX64F_Rate_DisablesTheChannelsBeyondItsChannelCount()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-NX64F")
                Pick(Find(Of ComboBox)(screen, "Rate"), "192 kb/s")   ' tag 3: three channels
                Assert.Equal("1", Find(Of Control)(screen, "Channel3").Text)
                Assert.Equal("-", Find(Of Control)(screen, "Channel4").Text)
                Assert.Equal("-", Find(Of Control)(screen, "Channel12").Text)
            End Using
        End Sub

        <Fact>
        Public Sub DTTR_ATrippedCircuit_ShowsTheAckButton()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-DTTR")
                Dim ack = Find(Of Control)(screen, "AckButton")
                Assert.False(ack.Visible)
                Dim trip = Find(Of Control)(screen, "TripStatus1")
                trip.BackColor = System.Drawing.Color.Orange
                trip.Text = "Tripped"
                Assert.True(ack.Visible)
            End Using
        End Sub

        <Fact>
        Public Sub LS_PortCount_DisablesThePortsBeyondIt()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-LS")   ' option 0: all functions
                Pick(Find(Of ComboBox)(screen, "Ports"), "2")
                Assert.Equal("Normal", Find(Of Control)(screen, "PortMode2").Text)
                Assert.Equal("-", Find(Of Control)(screen, "PortMode3").Text)
                Pick(Find(Of ComboBox)(screen, "Ports"), "4")
                Assert.Equal("Normal", Find(Of Control)(screen, "PortMode3").Text)
                Assert.Equal("Normal", Find(Of Control)(screen, "PortMode4").Text)
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF08_SignallingTypeNone_DisablesTheHookPatterns()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF08")
                Dim offHook = Find(Of Control)(screen, "OffHookPattern1")
                Assert.Equal("-", offHook.Text)
                Pick(Find(Of ComboBox)(screen, "SignallingType1"), "E&M Type I")
                Assert.Equal("0000", offHook.Text)
                Assert.True(Find(Of Control)(screen, "lblOffHookPattern1").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub FXS32_TestSignallingListOfLineA_FollowsLineAsMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXS32")
                Pick(Find(Of ComboBox)(screen, "SignalingModeA"), "GS")
                Dim rcv = Find(Of ComboBox)(screen, "RcvTestSigA")
                DropDown(rcv)
                Assert.Equal({"-", "GS Idle", "GS Seize"}, Items(rcv))
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF_NoChannelOnARemoteUnit_DisablesThatChannelsSettings()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF")
                Dim access = Find(Of Control)(screen, "Access1")
                Assert.Equal("Normal", access.Text)
                Pick(Find(Of ComboBox)(screen, "Channel1"), "-")
                Assert.Equal("-", access.Text)
            End Using
        End Sub

        ''' <summary>
        ''' The window keeps the screen for the next unit of its kind: after an option 4 unit (no
        ''' signalling setup), an option 5 unit gets its signalling type to configure.
        ''' </summary>
        <Fact>
        Public Sub _4WVF_Option5UnitAfterAnOption4Unit_EnablesTheSignallingType()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF")   ' option 4
                Dim signalling = Find(Of Control)(screen, "SignallingType")
                Assert.False(signalling.Enabled)

                ShowNextUnit(screen, Option5UnitLike(w.Unit))

                Assert.True(signalling.Enabled)
            End Using
        End Sub

        ''' <summary>
        ''' The window keeps the screen for the next unit of its kind: on a remote unit an option 5 unit
        ''' offers no Digital loopback, and the option 4 unit (version 38) after it offers it again.
        ''' </summary>
        <Fact>
        Public Sub _4WVF_Option4UnitAfterAnOption5Unit_OffersTheDigitalLoopback()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF")   ' option 4
                Dim option4 = w.Unit
                Dim loopback = Find(Of ComboBox)(screen, "cbLoopback")

                ShowNextUnit(screen, Option5UnitLike(option4))
                Assert.DoesNotContain("Digital", Items(loopback))

                ShowNextUnit(screen, option4)
                Assert.Contains("Digital", Items(loopback))
            End Using
        End Sub

        <Fact>
        Public Sub DTT_TripCircuitEnabled_EnablesThatCircuitsSettings()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-DTT")
                Dim interval = Find(Of Control)(screen, "IntervalT1")
                Assert.Equal("-", interval.Text)
                Find(Of CheckBox)(screen, "TripCircuitEnabledT1").Checked = True
                Application.DoEvents()
                Assert.Equal("Disabled", interval.Text)
                Assert.Equal("-", Find(Of Control)(screen, "IntervalR1").Text)
            End Using
        End Sub

        <Fact>
        Public Sub FXO42_Version2_ShowsThePcmCodeSelectors()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXO42")   ' version 2
                Assert.True(Find(Of Control)(screen, "PCMcodeA").Visible)
                Assert.False(Find(Of Control)(screen, "lblulawA").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub FXO42_TestSignallingDropDowns_ListTheirLinesModeValues()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-FXO42")
                Dim modeB = Find(Of ComboBox)(screen, "SignalingModeB")
                ShowPageOf(modeB)
                Pick(modeB, "GS")
                Dim xmtB = Find(Of ComboBox)(screen, "XmtTestSigB")
                DropDown(xmtB)
                Assert.Equal({"-", "GS Idle", "GS Seize"}, Items(xmtB))
                Dim rcvD = Find(Of ComboBox)(screen, "RcvTestSigD")
                ShowPageOf(rcvD)
                DropDown(rcvD)
                Assert.Equal({"-", "LS Idle", "LS Seize"}, Items(rcvD))
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_SignallingType_EnablesThatChannelsHookPatterns()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Dim offHook2 = Find(Of Control)(screen, "OffHookPattern2")
                Assert.Equal("-", offHook2.Text)
                Pick(Find(Of ComboBox)(screen, "SignallingType2"), "E&M Type II")
                Assert.Equal("0000", offHook2.Text)
                Assert.Equal("-", Find(Of Control)(screen, "OffHookPattern1").Text)
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_OnHookPatternEqualToTheOffHookPattern_IsRefused()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Pick(Find(Of ComboBox)(screen, "SignallingType1"), "E&M Type I")
                Pick(Find(Of ComboBox)(screen, "OffHookPattern1"), "1111")
                Dim onHook = Find(Of ComboBox)(screen, "OnHookPattern1")
                Pick(onHook, "1111")
                Assert.Equal("0000", onHook.Text)
                Assert.False(CType(onHook, Global.VALREVEX.VALREVEX.DatapointCustomControl).IsEdited)
                Pick(onHook, "0101")
                Assert.Equal("0101", onHook.Text)
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_HookPatternList_LeavesOutTag3OnANonSdhUnit()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Pick(Find(Of ComboBox)(screen, "SignallingType3"), "E&M Type I")
                Dim onHook = Find(Of ComboBox)(screen, "OnHookPattern3")
                DropDown(onHook)
                Assert.Equal({"0000", "0101", "1111", "1100", "0011", "1001", "0110"}, Items(onHook))
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_ChannelList_LeavesOutTheOtherChannelsChannels()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Pick(Find(Of ComboBox)(screen, "Channel1"), "5")
                Dim channel2 = Find(Of ComboBox)(screen, "Channel2")
                DropDown(channel2)
                Assert.DoesNotContain("5", Items(channel2))
                Assert.Contains("-", Items(channel2))
                Assert.Contains(channel2.Text, Items(channel2))
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_PcmCode_IsCopiedToAllFourChannels()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Pick(Find(Of ComboBox)(screen, "PCMcode1"), "A-law")
                For Each n In {"PCMcode2", "PCMcode3", "PCMcode4"}
                    Assert.Equal("A-law", Find(Of Control)(screen, n).Text)
                Next
            End Using
        End Sub

        <Fact>
        Public Sub _4WVF28_NoPackageVersion_DisablesThePackagesStatus()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N1-4WVF28")
                Dim version = Find(Of Control)(screen, "Package2Version")
                ShowPageOf(version)
                Dim status = Find(Of Control)(screen, "Package2Status")
                Assert.Equal("OK", status.Text)
                version.Text = "-"
                Assert.Equal("-", status.Text)
                Assert.True(Find(Of Control)(screen, "BootPackage2").Visible)
                Assert.False(Find(Of Control)(screen, "Reboot2").Visible)
            End Using
        End Sub

    End Class

End Namespace
