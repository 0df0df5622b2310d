Namespace UnitScreens

    ''' <summary>
    ''' The T1/E1 and JIF unit screens, each opened by the client's unit window on its
    ''' unit of the service stand-in (R2N2-JIFTIE ... R2N2-T1E1): the screen shows the unit's
    ''' values, a slot chosen in it is configured to the stand-in and reads back, and the rule its
    ''' handlers carry holds.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class JifScreensTests

        Private Shared Function Disabled(ctl As Control) As Boolean
            Return CBool(CallByName(ctl, "valrevexDisableText", CallType.Get))
        End Function

        ''' <summary>Opens the screen of the unit and checks its type and the value it shows.</summary>
        Private Shared Function OpenScreen(Of T As Control)(w As UnitWindowOnStandIn, model As String) As T
            Dim screen As Control = w.Open("R2N2-" & model)
            Assert.Null(w.Main.UnitView.LastError)
            Assert.IsType(Of T)(screen)
            Assert.Equal("38 C", Find(Of Control)(screen, "Temperature").Text)
            Return CType(screen, T)
        End Function

        ''' <summary>
        ''' Chooses a value in a combo box of the screen, configures it to the stand-in and checks
        ''' what the service holds, then puts the old value back.
        ''' </summary>
        Private Shared Sub ConfigureAndReadBack(w As UnitWindowOnStandIn, screen As Control, combo As String, datapoint As String, value As String)
            Dim cb As ComboBox = Find(Of ComboBox)(screen, combo)
            Dim item As Integer = CInt(CallByName(cb, "valrevexDpArrayIndex", CallType.Get))
            Dim old As String = w.ServiceValue(0, datapoint, item)
            w.OpenSession()
            Try
                cb.SelectedIndex = cb.Items.IndexOf(value)
                Assert.True(CType(screen, Global.VALREVEX.IUnitCustomControl).CanConfigure)
                Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                Assert.Equal(value, w.ServiceValue(0, datapoint, item))
            Finally
                w.Restore(0, datapoint, old, item)
            End Try
        End Sub

        <Fact>
        Public Sub JIFTIE_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIFTIE = OpenScreen(Of Global.VALREVEX.VALREVEX.JIFTIE)(w, "JIFTIE")
                ConfigureAndReadBack(w, s, "SlotS", "JvtSlot", "Slot #2")
            End Using
        End Sub

        <Fact>
        Public Sub JIFTIE_ASlotEnablesItsChannelRow()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIFTIE = OpenScreen(Of Global.VALREVEX.VALREVEX.JIFTIE)(w, "JIFTIE")
                Dim slot As ComboBox = Find(Of ComboBox)(s, "SlotS")
                Assert.Equal("-", slot.Text)
                Assert.True(Disabled(Find(Of Control)(s, "StatusS")))
                Assert.True(Disabled(Find(Of Control)(s, "LocBerS")))

                slot.SelectedIndex = slot.Items.IndexOf("Slot #1")

                Assert.False(Disabled(Find(Of Control)(s, "StatusS")))
                Assert.False(Disabled(Find(Of Control)(s, "OutputS")))
                ' Status OK (tag 4) leaves the local BER on.
                Assert.False(Disabled(Find(Of Control)(s, "LocBerS")))
                ' The other channels stay off.
                Assert.True(Disabled(Find(Of Control)(s, "StatusR")))
            End Using
        End Sub

        <Fact>
        Public Sub JIF_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIF = OpenScreen(Of Global.VALREVEX.VALREVEX.JIF)(w, "JIF")
                ConfigureAndReadBack(w, s, "SlotR", "JvtSlot", "Slot #4")
            End Using
        End Sub

        ''' <summary>
        ''' The rows a configure sends keep the other settings first, then the slot releases, then
        ''' the slot assignments (a slot is freed before another channel takes it).
        ''' </summary>
        <Theory>
        <InlineData("JIF", "SlotS|SlotR", "PriorityS|PriorityR|ThreshS")>
        <InlineData("JIFTIE", "SlotS|SlotR", "PriorityS|PriorityR|ThreshS")>
        Public Sub ConfigureSendsTheSlotAssignmentsLast(model As String, slots As String, settings As String)
            Using w As New UnitWindowOnStandIn()
                Dim s As Control = w.Open("R2N2-" & model)
                Dim n As Integer = 0
                For Each name In slots.Split("|"c)
                    n += 1
                    Pick(Find(Of ComboBox)(s, name), "Slot #" & n)
                Next
                For Each name In settings.Split("|"c)
                    Dim cb As ComboBox = Find(Of ComboBox)(s, name)
                    Pick(cb, Items(cb).First(Function(i) i <> cb.Text AndAlso i <> "-"))
                Next
                Dim indices As Array = Nothing, values As Array = Nothing
                CType(s, Global.VALREVEX.IUnitCustomControl).Configure(False, indices, values)
                Dim slot As Integer = w.Unit.Groups()(0).DatapointIndexByName("JvtSlot")
                Dim ranks As New List(Of Integer)
                For i As Integer = 0 To values.Length - 1
                    ranks.Add(If(CInt(indices.GetValue(i, 2)) <> slot, 0, If(values.GetValue(i).ToString = "-", 1, 2)))
                Next
                Assert.Equal(ranks.OrderBy(Function(r) r), ranks)
            End Using
        End Sub

        <Fact>
        Public Sub JIF_ASlotHeldByAnotherChannelIsNotOffered()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIF = OpenScreen(Of Global.VALREVEX.VALREVEX.JIF)(w, "JIF")
                Dim slotS As ComboBox = Find(Of ComboBox)(s, "SlotS")
                Dim slotR As ComboBox = Find(Of ComboBox)(s, "SlotR")
                slotR.SelectedIndex = slotR.Items.IndexOf("Slot #3")

                DropDown(slotS)

                Assert.DoesNotContain("Slot #3", slotS.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                Assert.Contains("-", slotS.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                Assert.Contains("Slot #1", slotS.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
            End Using
        End Sub

        <Fact>
        Public Sub DS1Q_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.DS1Q = OpenScreen(Of Global.VALREVEX.VALREVEX.DS1Q)(w, "DS1Q")
                ConfigureAndReadBack(w, s, "SlotP", "JvtSlot", "Slot #5")
            End Using
        End Sub

        <Fact>
        Public Sub DS1Q_SlotDropDownOffersOnlyFreeSlots()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.DS1Q = OpenScreen(Of Global.VALREVEX.VALREVEX.DS1Q)(w, "DS1Q")
                Dim slotP As ComboBox = Find(Of ComboBox)(s, "SlotP")
                Dim slotQ As ComboBox = Find(Of ComboBox)(s, "SlotQ")
                slotQ.SelectedIndex = slotQ.Items.IndexOf("Slot #6")

                DropDown(slotP)

                Dim items = slotP.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
                Assert.DoesNotContain("Slot #6", items)
                ' Nor R's Slot #1, which the service has assigned.
                Assert.Equal(6, items.Count)
                ' The channel with the slot keeps it in its own list.
                DropDown(slotQ)
                Assert.Contains("Slot #6", slotQ.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
            End Using
        End Sub

        <Fact>
        Public Sub E1_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.E1)(w, "E1")
                ConfigureAndReadBack(w, s, "SlotQ", "JvtSlot", "Slot #7")
            End Using
        End Sub

        <Fact>
        Public Sub E1_SlotQAndPChangesEnableTheirRowsAndTakeTheSlotFromTheOthers()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.E1)(w, "E1")
                Dim slotQ As ComboBox = Find(Of ComboBox)(s, "SlotQ")
                Dim slotP As ComboBox = Find(Of ComboBox)(s, "SlotP")
                Assert.True(Disabled(Find(Of Control)(s, "StatusQ")))
                Assert.True(Disabled(Find(Of Control)(s, "StatusP")))

                slotQ.SelectedIndex = slotQ.Items.IndexOf("Slot #1")
                slotP.SelectedIndex = slotP.Items.IndexOf("Slot #2")

                Assert.False(Disabled(Find(Of Control)(s, "StatusQ")))
                Assert.False(Disabled(Find(Of Control)(s, "XmtByteQ")))
                Assert.False(Disabled(Find(Of Control)(s, "StatusP")))
                ' The receive byte also needs its receive test checked.
                Assert.Equal(Not Find(Of CheckBox)(s, "RcvTestP").Checked, Disabled(Find(Of Control)(s, "RcvByteP")))
                Dim itemsS = Find(Of ComboBox)(s, "SlotS").Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToList()
                Assert.DoesNotContain("Slot #1", itemsS)
                Assert.DoesNotContain("Slot #2", itemsS)
            End Using
        End Sub

        ''' <summary>
        ''' A slot moved from one channel to another: the change list sent to the unit frees it (the
        ''' giving channel's "-") before the taking channel is assigned it.
        ''' </summary>
        <Theory>
        <InlineData("DS1Q", "SlotQ", "SlotS")>
        <InlineData("E1", "SlotR", "SlotS")>
        Public Sub ASlotMovedToAnotherChannel_IsFreedBeforeItIsTaken(model As String, giver As String, taker As String)
            Using w As New UnitWindowOnStandIn()
                Dim s As Control = w.Open("R2N2-" & model)
                Dim fromCb As ComboBox = Find(Of ComboBox)(s, giver)
                Dim toCb As ComboBox = Find(Of ComboBox)(s, taker)
                Dim slot As String = fromCb.Text
                Assert.NotEqual("-", slot)
                Pick(fromCb, "-")
                DropDown(toCb)
                Pick(toCb, slot)
                Dim indices As Array = Nothing, values As Array = Nothing
                CType(s, Global.VALREVEX.IUnitCustomControl).Configure(False, indices, values)
                Dim rowOf = Function(cb As ComboBox, value As String) Enumerable.Range(0, values.Length).First(
                    Function(r) values.GetValue(r).ToString() = value AndAlso CInt(indices.GetValue(r, 3)) = CInt(CallByName(cb, "valrevexDpArrayIndex", CallType.Get)))
                Assert.True(rowOf(fromCb, "-") < rowOf(toCb, slot))
            End Using
        End Sub

        <Fact>
        Public Sub JDS1_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JDS1 = OpenScreen(Of Global.VALREVEX.VALREVEX.JDS1)(w, "JDS1")
                ConfigureAndReadBack(w, s, "SlotQ", "JvtSlot", "Slot #1")
            End Using
        End Sub

        <Fact>
        Public Sub JDS1_ASlotEnablesItsChannelRow()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JDS1 = OpenScreen(Of Global.VALREVEX.VALREVEX.JDS1)(w, "JDS1")
                Dim slot As ComboBox = Find(Of ComboBox)(s, "SlotR")
                Assert.True(Disabled(Find(Of Control)(s, "PriorityR")))

                slot.SelectedIndex = slot.Items.IndexOf("Slot #2")

                Assert.False(Disabled(Find(Of Control)(s, "PriorityR")))
                Assert.False(Disabled(Find(Of Control)(s, "StatusR")))

                slot.SelectedIndex = slot.Items.IndexOf("-")

                Assert.True(Disabled(Find(Of Control)(s, "PriorityR")))
                Assert.True(Disabled(Find(Of Control)(s, "LocBerR")))
            End Using
        End Sub

        <Fact>
        Public Sub JFdm_ShowsTheUnitAndConfiguresThePortSlots()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JFdm = OpenScreen(Of Global.VALREVEX.VALREVEX.JFdm)(w, "JFDM")
                ConfigureAndReadBack(w, s, "PortSlots", "Assigned", "1,2,3")
            End Using
        End Sub

        <Fact>
        Public Sub JFdm_PortSlotsEnableTheChannelsTheyName()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JFdm = OpenScreen(Of Global.VALREVEX.VALREVEX.JFdm)(w, "JFDM")
                Dim slots As ComboBox = Find(Of ComboBox)(s, "PortSlots")
                Assert.Equal("1,2", slots.Text)
                Assert.False(Disabled(Find(Of Control)(s, "v2")))
                Assert.True(Disabled(Find(Of Control)(s, "v3")))

                slots.SelectedIndex = slots.Items.IndexOf("1,2,3")

                Assert.False(Disabled(Find(Of Control)(s, "v3")))
                Assert.False(Disabled(Find(Of Control)(s, "vs3")))
                Assert.True(Disabled(Find(Of Control)(s, "v4")))
            End Using
        End Sub

        <Fact>
        Public Sub JIFS_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIFS = OpenScreen(Of Global.VALREVEX.VALREVEX.JIFS)(w, "JIFS")
                ConfigureAndReadBack(w, s, "SlotS", "JvtSlot", "Slot #3")
            End Using
        End Sub

        <Fact>
        Public Sub JIFS_AShareModeDisablesForceAndSoyOfItsChannel()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JIFS = OpenScreen(Of Global.VALREVEX.VALREVEX.JIFS)(w, "JIFS")
                Dim slot As ComboBox = Find(Of ComboBox)(s, "SlotS")
                Dim mode As ComboBox = Find(Of ComboBox)(s, "ModeS")
                slot.SelectedIndex = slot.Items.IndexOf("Slot #1")
                Assert.Equal("Drop", mode.Text)
                Assert.False(Disabled(Find(Of Control)(s, "ForceS")))

                ' Share is the third mode (tag 2).
                mode.SelectedIndex = mode.Items.IndexOf("Share")

                Assert.True(Disabled(Find(Of Control)(s, "ForceS")))
                Assert.True(Disabled(Find(Of Control)(s, "SoyS")))

                mode.SelectedIndex = mode.Items.IndexOf("Tie")

                Assert.False(Disabled(Find(Of Control)(s, "ForceS")))
            End Using
        End Sub

        <Fact>
        Public Sub JIFS_ALowerOptionAboveOneShowsTheBerCvFieldsInPlaceOfThePlainOnes()
            Using w As New UnitWindowOnStandIn()
                Dim s1 As Global.VALREVEX.VALREVEX.JIFS = OpenScreen(Of Global.VALREVEX.VALREVEX.JIFS)(w, "JIFS")
                Assert.True(Find(Of Control)(s1, "LocBerS").Visible)
                Assert.False(Find(Of Control)(s1, "LocBerS2").Visible)

                Dim s2 As Global.VALREVEX.VALREVEX.JIFS = CType(w.Open("R2N2-JIFS2"), Global.VALREVEX.VALREVEX.JIFS)

                Assert.False(Find(Of Control)(s2, "LocBerS").Visible)
                Assert.True(Find(Of Control)(s2, "LocBerS2").Visible)
                Assert.IsType(Of Global.VALREVEX.valrevexBerCvJifShare)(Find(Of Control)(s2, "LocBerS2"))
                ' No VT is assigned to the port (JvtSlotValue 0): the field shows "-".
                Assert.Equal("-", Find(Of Control)(s2, "LocBerS2").Text)
                Assert.True(Find(Of Control)(s2, "DS0ChannelsS2").Enabled)
                Assert.False(Find(Of Control)(s2, "DS0ChannelsS").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub JifE1_ShowsTheUnitAndConfiguresAnE1Selection()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JifE1 = OpenScreen(Of Global.VALREVEX.VALREVEX.JifE1)(w, "JIFE1")
                ConfigureAndReadBack(w, s, "SlotS", "E1Selected", " 1, 2")
            End Using
        End Sub

        <Fact>
        Public Sub JifE1_AnE1WithoutVtsHasItsRowDisabled()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JifE1 = OpenScreen(Of Global.VALREVEX.VALREVEX.JifE1)(w, "JIFE1")
                Dim slot As ComboBox = Find(Of ComboBox)(s, "SlotS")
                Assert.Equal(" -, -", slot.Text)
                Assert.True(Disabled(Find(Of Control)(s, "OutputS")))

                slot.SelectedIndex = slot.Items.IndexOf(" 3, 4")

                Assert.False(Disabled(Find(Of Control)(s, "OutputS")))
                Assert.False(Disabled(Find(Of Control)(s, "PriorityS")))
                Assert.True(Disabled(Find(Of Control)(s, "OutputR")))
            End Using
        End Sub

        ''' <summary>Show VT draws the JVT's data table (108 bytes) in its superframe grid.</summary>
        <Fact>
        Public Sub JifE1_ShowVtDrawsTheJvtsDataTable()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.JifE1 = OpenScreen(Of Global.VALREVEX.VALREVEX.JifE1)(w, "JIFE1")
                Dim grid As Control = Find(Of Control)(s, "jvtData1")
                Find(Of TabControl)(s, "MainTabControl").SelectedTab = Find(Of TabPage)(s, "TabJvtData")
                WaitForRefresh()
                Assert.True(grid.Visible)
                Assert.Equal("0", Find(Of Control)(grid, "B1F1R1").Text)
                Assert.Equal("0", Find(Of Control)(grid, "B3F4R9").Text)
            End Using
        End Sub

        <Fact>
        Public Sub pTie_ShowsTheUnitAndConfiguresASlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.pTie = OpenScreen(Of Global.VALREVEX.VALREVEX.pTie)(w, "PTIE")
                ConfigureAndReadBack(w, s, "Slot3", "JvtSlot3", "Slot #3")
            End Using
        End Sub

        <Fact>
        Public Sub pTie_ASlotEnablesItsChannelRow()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.pTie = OpenScreen(Of Global.VALREVEX.VALREVEX.pTie)(w, "PTIE")
                Dim slot As ComboBox = Find(Of ComboBox)(s, "Slot5")
                Assert.True(Disabled(Find(Of Control)(s, "Status5")))
                Assert.True(Disabled(Find(Of Control)(s, "LocBer5")))

                slot.SelectedIndex = slot.Items.IndexOf("Slot #5")

                Assert.False(Disabled(Find(Of Control)(s, "Status5")))
                Assert.False(Disabled(Find(Of Control)(s, "XmtByte5")))
                Assert.True(Disabled(Find(Of Control)(s, "Status4")))
            End Using
        End Sub

        <Fact>
        Public Sub T1E1_ShowsTheUnitAndConfiguresAPortSlot()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.T1E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.T1E1)(w, "T1E1")
                ConfigureAndReadBack(w, s, "PortSlot2", "JvtSlot", "Slot #6")
            End Using
        End Sub

        <Fact>
        Public Sub T1E1_APortSlotEnablesItsRowAndIsNotOfferedToTheOtherPorts()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.T1E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.T1E1)(w, "T1E1")
                Dim port1 As ComboBox = Find(Of ComboBox)(s, "PortSlot1")
                Dim port2 As ComboBox = Find(Of ComboBox)(s, "PortSlot2")
                Assert.True(Disabled(Find(Of Control)(s, "Status1")))

                port1.SelectedIndex = port1.Items.IndexOf("Slot #4")
                DropDown(port2)

                Assert.False(Disabled(Find(Of Control)(s, "Status1")))
                Assert.False(Disabled(Find(Of Control)(s, "LocBer1")))
                Assert.DoesNotContain("Slot #4", port2.Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                Assert.Equal(7, port2.Items.Count)
            End Using
        End Sub

        ''' <summary>
        ''' The line-code list is rebuilt from the unit's mode at each drop-down: the line code
        ''' named for the other mode is not offered.
        ''' </summary>
        <Fact>
        Public Sub T1E1_LineCodeDropDownOffersTheCodesOfTheUnitsMode()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.T1E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.T1E1)(w, "T1E1")
                Dim tabs As TabControl = Find(Of TabControl)(s, "MainTabControl")
                Dim mode As ComboBox = Find(Of ComboBox)(s, "UnitMode")
                Assert.Equal("T1", mode.Text)
                tabs.SelectedIndex = 1
                Application.DoEvents()
                Dim lineCode As ComboBox = Find(Of ComboBox)(s, "LineCode5")
                Assert.Equal("AMI", lineCode.Text)

                DropDown(lineCode)
                Assert.Equal({"AMI", "B8ZS T1"}, Items(lineCode))

                tabs.SelectedIndex = 0
                Application.DoEvents()
                Pick(mode, "E1")
                tabs.SelectedIndex = 1
                Application.DoEvents()
                DropDown(lineCode)
                Assert.Equal({"AMI", "HDB3 E1"}, Items(lineCode))
            End Using
        End Sub

        ''' <summary>
        ''' A receive test checked on a channel with a slot opens its receive byte; unchecked, the
        ''' byte is closed again.
        ''' </summary>
        <Fact>
        Public Sub E1_ReceiveTestOpensTheReceiveByteOfAnAssignedChannel()
            Using w As New UnitWindowOnStandIn()
                Dim s As Global.VALREVEX.VALREVEX.E1 = OpenScreen(Of Global.VALREVEX.VALREVEX.E1)(w, "E1")
                Pick(Find(Of ComboBox)(s, "SlotR"), "Slot #3")
                Dim test As CheckBox = Find(Of CheckBox)(s, "RcvTestR")

                test.Checked = True
                Assert.False(Disabled(Find(Of Control)(s, "RcvByteR")))

                test.Checked = False
                Assert.True(Disabled(Find(Of Control)(s, "RcvByteR")))
            End Using
        End Sub

    End Class

End Namespace
