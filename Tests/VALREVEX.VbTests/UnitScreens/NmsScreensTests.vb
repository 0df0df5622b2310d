Namespace UnitScreens

    ''' <summary>
    ''' The unit screens (NMSProto, T1NMS, Evolution2, Evolution) in the client's unit window
    ''' on the service stand-in (units R1N2-NMSPROTO, R1N2-T1NMS, R1N2-EVOLUTION2, R1N2-EVOLUTION): each opens for its unit, shows the unit's values,
    ''' and a change made in it is configured to the stand-in; then the rules its handlers carry.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class NmsScreensTests

        ''' <summary>Selects the tab pages a control sits on, outermost first (the screen loads that page's controls).</summary>
        Private Shared Sub ShowPageOf(ctrl As Control)
            Dim pages As New List(Of TabPage)
            Dim c As Control = ctrl
            Do Until c Is Nothing
                If TypeOf c Is TabPage Then pages.Insert(0, CType(c, TabPage))
                c = c.Parent
            Loop
            For Each page In pages
                CType(page.Parent, TabControl).SelectedTab = page
                Application.DoEvents()
            Next
        End Sub

        ''' <summary>
        ''' Answers the message boxes the screen shows while the test runs (closing one gives its
        ''' Cancel answer) and counts them.
        ''' </summary>
        Private NotInheritable Class MessageBoxCloser
            Implements IDisposable
            Private ReadOnly m_Timer As New Timer With {.Interval = 200}
            Public Shown As Integer
            Public Sub New()
                AddHandler m_Timer.Tick, Sub()
                                             For Each f As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                                 If f.GetType().Name.Contains("MessageBox") Then
                                                     Shown += 1
                                                     f.Close()
                                                 End If
                                             Next
                                         End Sub
                m_Timer.Start()
            End Sub
            Public Sub Dispose() Implements IDisposable.Dispose
                m_Timer.Dispose()
            End Sub
        End Class

        <Theory>
        <InlineData("R1N2-NMSPROTO", "NMSProto", "LinkMode", "Normal", "Loopback")>
        <InlineData("R1N2-T1NMS", "T1NMS", "InputCont1Delay", "0 s", "5 s")>
        <InlineData("R1N2-EVOLUTION2", "Evolution2", "SyncFrom", "Internal", "CBW-L")>
        <InlineData("R1N2-EVOLUTION", "Evolution", "SyncFrom", "Internal", "CBW-R")>
        Public Sub UnitWindow_OpensTheScreen_ShowsAValue_AndConfiguresAChange(unitName As String, screenName As String, control As String, shown As String, changed As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Assert.Equal(screenName, screen.GetType().Name)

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

        ' ---- NMSProto ----

        <Fact>
        Public Sub NMSProto_TitleNamesTheUnitOption_AndAClickOnLoopbackShowsIt()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-NMSPROTO")
                Assert.Equal("HS-Data (86446-01)", screen.Controls("lblUnitName").Text)
                Assert.Equal("35", Find(Of Control)(screen, "ValrevexLabel2").Text.Trim().Split(" "c)(0))
                Dim loopback = Find(Of ComboBox)(screen, "Loopback")
                GetType(Control).GetMethod("OnMouseClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(loopback, New Object() {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                Assert.Equal("1", Find(Of Control)(screen, "RichTextBox2").Text)
            End Using
        End Sub

        ' ---- T1NMS ----

        <Fact>
        Public Sub T1NMS_CdaxEquipmentDisabled_DisablesThatCdaxsGroupAndNode()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Assert.Equal("Enabled", Find(Of Control)(screen, "CDAXEquipEn1").Text)
                Assert.True(Find(Of Control)(screen, "Group1").Enabled)
                Assert.True(Find(Of Control)(screen, "Node1").Enabled)
                Assert.Equal("Disabled", Find(Of Control)(screen, "CDAXEquipEn2").Text)
                Assert.False(Find(Of Control)(screen, "Group2").Enabled)
                Assert.False(Find(Of Control)(screen, "Node2").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub T1NMS_AutomaticAddressing_ShowsTheAssignedAddress_AndLocksTheFixedAddressFields()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Dim auto = Find(Of CheckBox)(screen, "IPAddressMode")
                ShowPageOf(auto)
                Dim gateway As Object = Find(Of Control)(screen, "Gateway")
                Assert.False(auto.Checked)
                auto.Checked = True
                Application.DoEvents()
                Assert.False(Find(Of Control)(screen, "IPAddressVal").Visible)
                Assert.True(Find(Of Control)(screen, "DHCPIP").Visible)
                Assert.True(CBool(gateway.valrevexDisableText))
                auto.Checked = False
                Application.DoEvents()
                Assert.True(Find(Of Control)(screen, "IPAddressVal").Visible)
                Assert.False(Find(Of Control)(screen, "DHCPIP").Visible)
                Assert.False(CBool(gateway.valrevexDisableText))
            End Using
        End Sub

        <Fact>
        Public Sub T1NMS_NmsClockSource_ShowsTheEditableDateAndTime_OtherSourcesTheReadOnlyOnes()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Dim source = Find(Of Control)(screen, "ClockSourceinTiming")
                ShowPageOf(source)
                Assert.Equal("Internal", source.Text)
                Assert.False(Find(Of Control)(screen, "RTCClkYear").Visible)
                Assert.True(Find(Of Control)(screen, "ReadonlyYear").Visible)
                source.Text = "NMS"
                Assert.True(Find(Of Control)(screen, "RTCClkYear").Visible)
                Assert.True(Find(Of Control)(screen, "CopyTodayDateTime").Visible)
                Assert.False(Find(Of Control)(screen, "ReadonlyYear").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub T1NMS_MonthChange_CapsTheDayToThatMonthsLength()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Dim month = Find(Of DomainUpDown)(screen, "RTCMonth")
                ShowPageOf(month)
                Find(Of Control)(screen, "ClockSourceinTiming").Text = "NMS"
                Dim day = Find(Of NumericUpDown)(screen, "RTCClkDay")
                Dim dayObj As Object = day
                Assert.Equal("December", month.Text)
                day.Value = 31D
                Application.DoEvents()
                month.Text = "February"
                Application.DoEvents()
                Assert.Equal(29D, day.Value)
                Assert.Equal(29, CInt(dayObj.valrevexDpMax))
                month.Text = "April"
                Application.DoEvents()
                Assert.Equal(30, CInt(dayObj.valrevexDpMax))
                Assert.Equal(29D, day.Value)
            End Using
        End Sub

        <Fact>
        Public Sub T1NMS_ClearHistoricalAlarms_CancelledWarning_LeavesTheBoxUnchecked()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Dim clear = Find(Of CheckBox)(screen, "CheckBoxClearAlrm")
                ShowPageOf(clear)
                Using closer As New MessageBoxCloser()
                    clear.Checked = True
                    Application.DoEvents()
                    Assert.Equal(1, closer.Shown)
                End Using
                Assert.False(clear.Checked)
            End Using
        End Sub

        <Fact>
        Public Sub T1NMS_ConfigureWithDownloadAlarms_WritesTheUnitsAlarmsToTheReport()
            Dim report As String = System.IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "Fabrikam", "VistaNET", "NMXAlarmLog.html")
            If System.IO.File.Exists(report) Then System.IO.File.Delete(report)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-T1NMS")
                Dim download = Find(Of CheckBox)(screen, "CheckBoxDownloadAlarm")
                ShowPageOf(download)
                w.OpenSession()
                Try
                    Using closer As New MessageBoxCloser()
                        download.Checked = True
                        Application.DoEvents()
                        Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                        For i As Integer = 1 To 100
                            If closer.Shown > 0 Then Exit For
                            Application.DoEvents()
                            System.Threading.Thread.Sleep(50)
                        Next
                        Assert.Equal(1, closer.Shown)   ' the "download is complete" message
                    End Using
                Finally
                    w.Restore(0, "DownloadAlarms", "Disabled")
                End Try
            End Using
            Dim html As String = System.IO.File.ReadAllText(report)
            ' 23 new alarms: three batches of the Alarms group, each datapoint with its ten records.
            Assert.Equal(3, System.Text.RegularExpressions.Regex.Matches(html, "<TD>AlarmSource</TD>").Count)
            Assert.Equal(30, System.Text.RegularExpressions.Regex.Matches(html, "<TD>Input contact 1</TD>").Count)
            Assert.EndsWith("</body></HTML>", html.TrimEnd())
        End Sub

        ' ---- Evolution2 ----

        <Fact>
        Public Sub Evolution2_CbwPortDisabled_BlanksThatPortsStatusRingNodeAndPort()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION2")
                Dim enableL = Find(Of CheckBox)(screen, "EnableL")
                Assert.True(enableL.Checked)
                Assert.Equal("OK", Find(Of Control)(screen, "StatusL").Text)
                enableL.Checked = False
                Application.DoEvents()
                For Each name In {"StatusL", "RingL", "NodeL", "CbwPortL"}
                    Assert.Equal("-", Find(Of Control)(screen, name).Text)
                Next
                Assert.Equal("OK", Find(Of Control)(screen, "StatusR").Text)
            End Using
        End Sub

        <Fact>
        Public Sub Evolution2_EthernetDisabled_HidesTheMplsPseudoStpAndLanControls()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION2")
                Dim enable = Find(Of CheckBox)(screen, "EthernetEnable")
                ShowPageOf(enable)
                Assert.True(enable.Checked)
                Assert.True(Find(Of Control)(screen, "grbPseudoStp").Visible)
                enable.Checked = False
                Application.DoEvents()
                Assert.False(Find(Of Control)(screen, "grbMPLS").Visible)
                Assert.False(Find(Of Control)(screen, "grbPseudoStp").Visible)
                Assert.False(Find(Of Control)(screen, "TabLans").Visible)
            End Using
        End Sub

        <Fact>
        Public Sub Evolution2_PseudoStpBelowEnabled_BlanksThePseudoStpFields()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION2")
                Dim stp = Find(Of ComboBox)(screen, "PseudoSTP")
                ShowPageOf(stp)
                Assert.Equal("Enabled", stp.Text)
                Assert.Equal("0", Find(Of Control)(screen, "EtherType").Text)
                Pick(stp, "Blocking")
                Assert.Equal("-", Find(Of Control)(screen, "EtherType").Text)
                Assert.Equal("-", Find(Of Control)(screen, "LocalEuMacAddress").Text)
                Assert.False(Find(Of Control)(screen, "lblVlanId").Enabled)
                Pick(stp, "Enabled")
                Assert.True(Find(Of Control)(screen, "lblVlanId").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub Evolution2_HoverOnAVtStatus_NamesTheCbwSideAndVt()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION2")
                Dim raise = Sub(c As Control, ev As String) GetType(Control).GetMethod(ev, System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(c, New Object() {EventArgs.Empty})
                Dim help = screen.Controls("lblHelp")
                raise(Find(Of Control)(screen, "lblVtStatus2"), "OnMouseEnter")
                Assert.Equal("CBW-L VT#2", help.Text)
                raise(Find(Of Control)(screen, "lblVtStatus2"), "OnMouseLeave")
                Assert.Equal("", help.Text)
                raise(Find(Of Control)(screen, "lblVtStatus20"), "OnMouseEnter")
                Assert.Equal("CBW-L VT#20", help.Text)
            End Using
        End Sub

        ' ---- Evolution ----

        <Fact>
        Public Sub Evolution_EuMacAddresses_AreShownInTheirBoxes()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION")
                For Each name In {"LocalEuMacAddress", "RemoteEuMacAddress"}
                    Dim mac = Find(Of Control)(screen, name)
                    ShowPageOf(mac)
                    Dim shown = String.Join(":", Enumerable.Range(1, 6).Select(Function(i) Find(Of TextBox)(mac, "Quad" & i).Text))
                    Assert.Equal(w.ServiceValue(0, name), shown)
                Next
            End Using
        End Sub

        <Fact>
        Public Sub Evolution_UntaggedLan_LocksTheVlanId()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION")
                Dim tagged = Find(Of CheckBox)(screen, "TaggedEnable")
                ShowPageOf(tagged)
                Assert.True(tagged.Checked)
                Dim vlan = Find(Of NumericUpDown)(screen, "VLanId")
                Assert.Equal(1D, vlan.Value)
                Assert.False(vlan.ReadOnly)
                tagged.Checked = False
                Application.DoEvents()
                Assert.True(vlan.ReadOnly)
                Assert.False(Find(Of Control)(screen, "lblVlanId").Enabled)
            End Using
        End Sub

        <Fact>
        Public Sub Evolution_LanPortDisabled_BlanksThatPortsStatusOnly()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION")
                Dim enable2 = Find(Of CheckBox)(screen, "LanPortEnableLan2")
                ShowPageOf(enable2)
                Assert.True(enable2.Checked)
                Assert.Equal("OK", Find(Of Control)(screen, "LanPortStatusLan2").Text)
                enable2.Checked = False
                Application.DoEvents()
                Assert.Equal("-", Find(Of Control)(screen, "LanPortStatusLan2").Text)
                Assert.Equal("OK", Find(Of Control)(screen, "LanPortStatusLan1").Text)
            End Using
        End Sub

        <Fact>
        Public Sub Evolution_CbwPortDisabled_BlanksThatPortsStatusRingNodeAndPort()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R1N2-EVOLUTION")
                Dim enableR = Find(Of CheckBox)(screen, "EnableR")
                Assert.True(enableR.Checked)
                enableR.Checked = False
                Application.DoEvents()
                For Each name In {"StatusR", "RingR", "NodeR", "CbwPortR"}
                    Assert.Equal("-", Find(Of Control)(screen, name).Text)
                Next
                Assert.Equal("OK", Find(Of Control)(screen, "StatusL").Text)
            End Using
        End Sub

    End Class

End Namespace
