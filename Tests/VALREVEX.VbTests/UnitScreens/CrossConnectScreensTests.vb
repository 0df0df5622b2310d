Imports System.Reflection
Imports VALREVEX.VALREVEX

Namespace UnitScreens

    ''' <summary>
    ''' The cross-connect unit screens in the client's unit window on the service
    ''' stand-in (units R1N1-*): each opens for its unit, shows the unit's values, and a change made
    ''' in it is configured to the stand-in; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class CrossConnectScreensTests

        ''' <summary>Selects the tab page a control sits on (the screen loads that page's controls).</summary>
        Private Shared Sub ShowPageOf(ctrl As Control)
            Dim page As Control = ctrl
            Do Until TypeOf page Is TabPage
                page = page.Parent
            Loop
            CType(page.Parent, TabControl).SelectedTab = CType(page, TabPage)
            Application.DoEvents()
        End Sub

        <Theory>
        <InlineData("R1N1-PTM", "PTM", "Mode", "Normal", "Loopback")>
        <InlineData("R1N1-CDR", "CDR", "KeyingTimerMode", "Off", "Pulse")>
        <InlineData("R1N1-CIO", "CIO", "CctDelay1", "10 ms", "100 ms")>
        <InlineData("R1N1-CDAX", "CDAX", "ForceS", "Normal", "Force Active")>
        <InlineData("R1N1-CDAXold", "CDAXold", "ForceS", "Normal", "Force Standby")>
        <InlineData("R1N1-CDAXv3", "CDAXv3", "ForceS", "Normal", "Force Active")>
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
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(changed, w.ServiceValue(group, name, item))
                    Assert.Equal(changed, cb.Text)
                Finally
                    w.Restore(group, name, shown, item)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' The Form C relay options are the bits of the served masks (valrevexFormCRelay);
        ''' a picked option is configured to the masks and read back through another connection.
        ''' </summary>
        <Theory>
        <InlineData("R1N1-CDAX")>
        <InlineData("R1N1-CDAXv3")>
        Public Sub FormCRelay_ShowsTheServedOptions_AndConfiguresAPickedOne(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim alarmMinor = Find(Of RadioButton)(screen, "CdaxAlarm2")
                ShowPageOf(alarmMinor)
                Assert.True(Find(Of RadioButton)(screen, "CdaxAlarm1").Checked)   ' Major
                Assert.True(Find(Of RadioButton)(screen, "CdaxAlert2").Checked)   ' Minor
                Assert.True(Find(Of RadioButton)(screen, "AuxAlarm3").Checked)    ' Off

                w.OpenSession()
                Try
                    alarmMinor.Checked = True
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(CStr(&H4000), w.ServiceValue(15, "Mask_Major"))
                    Assert.Equal(CStr(&H1048 Or &H80), w.ServiceValue(15, "Mask_Minor"))
                    Assert.True(alarmMinor.Checked)
                Finally
                    w.Restore(15, "Mask_Major", CStr(&H4080))
                    w.Restore(15, "Mask_Minor", CStr(&H1048))
                End Try
            End Using
        End Sub

        ' ---- The rules of the screens' code and handlers ----

        <Fact>
        Public Sub PTM_AlarmOption_IsNotEditableOnAVersionZeroUnit()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-PTM")
                Assert.False(Find(Of Control)(screen, "AlarmEnabled").Enabled)
                Assert.True(Find(Of Control)(screen, "Mode").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub CDR_RelayTypeTaggedOne_GreysOutTheFailureOptionsAndPilotWireCurrents()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CDR")
                Dim relay = Find(Of ComboBox)(screen, "RelayType")
                ShowPageOf(relay)
                Dim protMode As Object = Find(Of Control)(screen, "ProtMode")
                Dim pwCurrent As Object = Find(Of Control)(screen, "PwCurrent")
                Assert.False(CBool(protMode.valrevexDisableText))
                Assert.True(Find(Of Control)(screen, "lblProtDelay").Enabled)

                Pick(relay, "Unprotected")
                Assert.True(CBool(protMode.valrevexDisableText))
                Assert.True(CBool(pwCurrent.valrevexDisableText))
                Assert.False(Find(Of Control)(screen, "lblProtDelay").Enabled)
                Assert.False(Find(Of Control)(screen, "lblCircuitFailAction").Enabled)

                Pick(relay, "Standard")
                Assert.False(CBool(protMode.valrevexDisableText))
                Assert.True(Find(Of Control)(screen, "lblProtDelay").Enabled)
            End Using
        End Sub

        ''' <summary>Disabled as the datapoint controls show it (valrevexDisableText).</summary>
        Private Shared Function Disabled(ctrl As Control) As Boolean
            Dim dp As Object = ctrl
            Return CBool(dp.valrevexDisableText)
        End Function

        <Fact>
        Public Sub CIO_BoardTypes_ShowTheInputCircuitsAndHideTheOutputCircuitsOfInputBoards()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CIO")
                Dim extInput16 = Find(Of Control)(screen, "ExtInput16")
                ShowPageOf(extInput16)
                Assert.True(extInput16.Visible)
                Assert.False(Disabled(Find(Of Control)(screen, "CctForce16")))

                Dim forceOut1 = Find(Of Control)(screen, "CctForceOut1")
                ShowPageOf(forceOut1)
                Assert.False(forceOut1.Visible)
                Assert.True(Disabled(forceOut1))
                Assert.False(Find(Of Control)(screen, "RcvStatus16").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub CIO_ForcedCircuit_GreysThatCircuitsInputSettingsOnly()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CIO")
                Dim force2 = Find(Of ComboBox)(screen, "CctForce2")
                ShowPageOf(force2)
                Pick(force2, "Forced")
                For Each name In {"ExtInput2", "CctMode2", "InputStatus2", "CctDelay2", "XmtStatus2", "AlertEnable2"}
                    Assert.True(Disabled(Find(Of Control)(screen, name)), name)
                Next
                Assert.False(Disabled(Find(Of Control)(screen, "ExtInput1")))
                Assert.False(Disabled(Find(Of Control)(screen, "ExtInput3")))

                Pick(force2, "Off")
                Assert.False(Disabled(Find(Of Control)(screen, "ExtInput2")))
                Assert.False(Disabled(Find(Of Control)(screen, "CctDelay2")))
            End Using
        End Sub

        <Theory>
        <InlineData("R1N1-CIO")>
        <InlineData("R1N1-CDR")>
        Public Sub ReceivedBC96AddressAboveTheMaximum_ShowsAISInItsPlace(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim actual = Find(Of Control)(screen, "ActualBC96")
                Dim ais = Find(Of Control)(screen, "AIS")
                ShowPageOf(actual)
                Assert.True(actual.Visible)
                Assert.False(ais.Visible)

                actual.Text = "4096"
                Assert.False(actual.Visible)
                Assert.True(ais.Visible)

                actual.Text = "42"
                Assert.True(actual.Visible)
                Assert.False(ais.Visible)
            End Using
        End Sub

        <Fact>
        Public Sub CDAX_XpUnitMode_EnablesSoyPriorityAndForceOnlyInItsActiveMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CDAX")
                Dim modeS = Find(Of Control)(screen, "ModeS")
                ShowPageOf(modeS)
                Assert.Equal("Active", modeS.Text)
                Assert.False(Disabled(Find(Of Control)(screen, "ForceS")))

                modeS.Text = "Standby"
                Assert.True(Disabled(Find(Of Control)(screen, "ForceS")))
                Assert.True(Disabled(Find(Of Control)(screen, "SoyS")))
                Assert.True(Disabled(Find(Of Control)(screen, "PriorityS")))
                Assert.False(Disabled(Find(Of Control)(screen, "StatusS")))
                Assert.False(Disabled(Find(Of Control)(screen, "ForceR")))

                modeS.Text = "Unknown"
                Assert.False(Disabled(Find(Of Control)(screen, "StatusS")))

                modeS.Text = "Not Installed"
                Assert.True(Disabled(Find(Of Control)(screen, "StatusS")))
                Assert.True(Disabled(Find(Of Control)(screen, "OutputS")))
            End Using
        End Sub

        <Fact>
        Public Sub CDAXold_XpUnitMode_EnablesStatusAndOutputOnlyUpToItsAlarmMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CDAXold")
                Dim modeS = Find(Of Control)(screen, "ModeS")
                ShowPageOf(modeS)
                Assert.Equal("Active", modeS.Text)
                Assert.False(Disabled(Find(Of Control)(screen, "ForceS")))

                modeS.Text = "Alarm"
                Assert.False(Disabled(Find(Of Control)(screen, "StatusS")))
                Assert.True(Disabled(Find(Of Control)(screen, "ForceS")))

                ' One mode above the alarm mode: CDAXold disables the status, CDAX still shows it.
                modeS.Text = "Unknown"
                Assert.True(Disabled(Find(Of Control)(screen, "StatusS")))
                Assert.True(Disabled(Find(Of Control)(screen, "OutputS")))
                Assert.False(Disabled(Find(Of Control)(screen, "StatusR")))
            End Using
        End Sub

        <Fact>
        Public Sub CDAXv3_XpUnitMode_EnablesSoyPriorityAndForceOnlyInItsActiveMode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N1-CDAXv3")
                Dim modeR = Find(Of Control)(screen, "ModeR")
                ShowPageOf(modeR)
                Assert.Equal("Active", modeR.Text)
                Assert.False(Disabled(Find(Of Control)(screen, "ForceR")))

                modeR.Text = "Unknown"
                Assert.True(Disabled(Find(Of Control)(screen, "ForceR")))
                Assert.True(Disabled(Find(Of Control)(screen, "SoyR")))
                Assert.False(Disabled(Find(Of Control)(screen, "StatusR")))
                Assert.False(Disabled(Find(Of Control)(screen, "ForceS")))

                modeR.Text = "Removed"
                Assert.True(Disabled(Find(Of Control)(screen, "StatusR")))
                Assert.True(Disabled(Find(Of Control)(screen, "OutputR")))
            End Using
        End Sub

        ''' <summary>
        ''' E1 Ring Master: a free channel of the fourth cross-connect column (index 3), whose partner
        ''' column (index 2) has no port, is drawn and offered as a plain free channel.
        ''' </summary>
        <Fact>
        Public Sub CDAXv3_RingMaster_FreeChannelWithoutAPartnerPort_IsNotReserved()
            Using w As New UnitWindowOnStandIn()
                Dim screen = CType(w.Open("R1N1-CDAXv3"), CDAXv3)
                Dim column = Find(Of valrevexCrossConnect)(screen, "PortPColumn")
                ShowPageOf(column)
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                GetType(CDAXv3).GetField("m_PdhMode", flags).SetValue(screen, Global.VALREVEX.UnitPdhMode.E1)
                GetType(CDAXv3).GetField("m_UnitE1Protection", flags).SetValue(screen, Global.VALREVEX.UnitE1Protection.E1_RingMaster)
                GetType(valrevexCrossConnect).GetField("m_Port", flags).SetValue(Find(Of valrevexCrossConnect)(screen, "PortQColumn"), Nothing)
                Assert.False(column.Port.Channel(0).Assigned)

                Assert.Equal(CDAXv3.ChannelReservedType.None, screen.ChanReservedStatus(3, 0))
                Assert.Null(screen.CrossConnectCellFormatOverride(3, 0))
            End Using
        End Sub

        ''' <summary>
        ''' Desynchronous protection in mixed PDH mode on new E1 firmware, local unit, port P in T1 (an E3
        ''' paddle board offers it): setting a channel of port P (column 3) to NMS also sets the partner
        ''' column's channel to NMS; that channel was hairpinned to the same channel number of the first
        ''' column, and the hairpin's far end is cleared.
        ''' </summary>
        <Fact>
        Public Sub CDAXv3_Desynchronous_SetToNms_ClearsThePartnerChannelsHairpinFarEnd()
            Using w As New UnitWindowOnStandIn()
                Dim screen = CType(w.Open("R1N1-CDAXv3"), CDAXv3)
                Dim column = Find(Of valrevexCrossConnect)(screen, "PortPColumn")
                ShowPageOf(column)
                column.PaddleboardType = valrevexCrossConnect.PaddleBoardTypes._91
                Pick(Find(Of ComboBox)(column, "PortModeComboBox"), "Share Drop")
                Pick(Find(Of ComboBox)(column, "PortModeComboBox"), "T1")
                Dim flags = BindingFlags.NonPublic Or BindingFlags.Instance
                GetType(CDAXv3).GetField("m_IsLocal", flags).SetValue(screen, True)
                GetType(CDAXv3).GetField("m_UnitOption", flags).SetValue(screen, 21)
                GetType(CDAXv3).GetField("m_FlashVersion", flags).SetValue(screen, 2)
                GetType(CDAXv3).GetField("m_PdhMode", flags).SetValue(screen, Global.VALREVEX.UnitPdhMode.vcMixedPdh)
                GetType(CDAXv3).GetField("m_UnitE1Protection", flags).SetValue(screen, Global.VALREVEX.UnitE1Protection.DESYNCHRONOUS)
                Dim partner = Find(Of valrevexCrossConnect)(screen, "PortQColumn")
                Dim farEnd = Find(Of valrevexCrossConnect)(screen, "PortSColumn")
                partner.AssignChannel(0, 0, 0, Global.VALREVEX.HairPinMode.PdhToPdh)
                farEnd.AssignChannel(0, 2, 0, Global.VALREVEX.HairPinMode.PdhToPdh)
                Assert.Equal(Global.VALREVEX.PortChannelMode.HairPin, partner.Port.Channel(0).Mode)

                ClickMenuPath(OpenContextMenu(Find(Of GridColumn)(column, "PortColumn"), 1), "10")

                Assert.Equal(Global.VALREVEX.PortChannelMode.NMS, partner.Port.Channel(0).Mode)
                Assert.False(farEnd.Port.Channel(0).Assigned)
            End Using
        End Sub

        <Theory>
        <InlineData("R1N1-CDAX")>
        <InlineData("R1N1-CDAXold")>
        <InlineData("R1N1-CDAXv3")>
        Public Sub PdhTimingList_OffersNoPriorityAnotherPortHolds(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim s = Find(Of ComboBox)(screen, "PdhTimingS")
                ShowPageOf(s)
                Pick(Find(Of ComboBox)(screen, "PdhTimingR"), "Priority 2")
                Pick(Find(Of ComboBox)(screen, "PdhTimingQ"), "Priority 3")

                DropDown(s)

                Assert.Equal(New String() {"Priority 1", "Priority 4", "Do Not Use"}, s.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray())
            End Using
        End Sub

        ''' <summary>
        ''' A column's port mode change writes the mode and the port's bulk datapoint (the one the
        ''' column's datapoint names in its InitDpName: the priority setup, then the clear, 8 = all
        ''' channels cleared); both are read back.
        ''' </summary>
        <Theory>
        <InlineData("R1N1-CDAX", "Share Drop")>
        <InlineData("R1N1-CDAXold", "Non PDH")>
        <InlineData("R1N1-CDAXv3", "Share Drop")>
        Public Sub PortModeChange_IsConfiguredAndReadBack(unitName As String, mode As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim column = Find(Of Control)(screen, "PortSColumn")
                ShowPageOf(column)
                Dim portMode = Find(Of ComboBox)(column, "PortModeComboBox")
                Assert.Equal("T1", portMode.Text)
                w.OpenSession()
                Try
                    Pick(portMode, mode)
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(mode, w.ServiceValue(2, "XpMode", 0))
                    Assert.Equal("8", w.ServiceValue(2, "PortBulk", 0))
                Finally
                    w.Restore(2, "XpMode", "T1", 0)
                    w.Restore(2, "PortBulk", "0", 0)
                End Try
            End Using
        End Sub

    End Class

End Namespace
