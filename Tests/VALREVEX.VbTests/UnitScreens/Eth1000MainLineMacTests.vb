Imports System.Windows.Forms
Imports Xunit

Namespace UnitScreens

    ''' <summary>
    ''' The Eth1000 screen's Main, Line Setup, Line Monitor, Port Statistics, Passed, Lost and
    ''' MAC pages on the stand-in unit R2N2-ETH1000: their composite controls are enabled, take Init
    ''' without an error and show the served values; the TDM slots and the static MAC table configure
    ''' an edit and undo it.
    ''' </summary>
    <Collection("Unit screens")>
    Public Class Eth1000MainLineMacTests

        Private Shared Function Texts(ctrl As Control) As IEnumerable(Of String)
            Return ctrl.Controls.Cast(Of Control)().SelectMany(Function(c) {c.Text}.Concat(Texts(c)))
        End Function

        ''' <summary>
        ''' Each row: the page's controls as name=text, text being a value the control shows from the
        ''' service ("" for a control the screen keeps hidden at firmware 64).
        ''' </summary>
        <Theory>
        <InlineData("ValrevexGbeLatency1=2 ms,ValrevexGbeLatency2=Local(R),ValrevexGbeLatency3=20:09:01,ValrevexGbeLatency4=3 ms,ValrevexGbePortInfo1=48.00")>
        <InlineData("ValrevexGbeTdmSlots1=2,ValrevexGbeTdmIn1=")>
        <InlineData("ValrevexGbeLineL=OK,ValrevexGbeLineR=")>
        <InlineData("ValrevexGbeStats1=20")>
        <InlineData("ValrevexGbeTraffPassed1=45")>
        <InlineData("ValrevexGbeTraffLost1=45")>
        <InlineData("ValrevexGbeMacAllowed1=00:0A:5C:20:11:01,ValrevexGbeMacAllowed2=,ValrevexGbeMacAllowed8=")>
        <InlineData("ValrevexGbeMacTable1=00:0A:5C:20:30:03,ValrevexGbeMacDelete1=")>
        Public Sub Page_ControlsAreEnabled_InitWithoutError_AndShowTheServiceValues(controls As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                For Each entry In controls.Split(","c)
                    Dim name = entry.Split("="c)(0), shown = entry.Split("="c)(1)
                    Dim ctl = Find(Of Control)(screen, name)
                    ShowPageOf(ctl)
                    Assert.True(ctl.Enabled, name & " is disabled")
                    ' Init again as the screen calls it: the unit and the group's values.
                    Dim errors As New List(Of String)
                    Dim cc = CType(ctl, Global.VALREVEX.VALREVEX.DatapointCustomControl)
                    Dim onError As Global.VALREVEX.PassErrorHandler = Sub(ex, source) errors.Add(source & ": " & ex.Message)
                    AddHandler cc.OnError, onError
                    w.Unit.RefreshSubscription(cc.GroupIndex - 1)
                    cc.Init(w.Unit, w.Unit.Groups()(cc.GroupIndex - 1).DatapointsValues())
                    RemoveHandler cc.OnError, onError
                    Assert.Empty(errors)
                    Assert.True(ctl.Enabled, name & " is disabled after Init")
                    If shown <> "" Then Assert.Contains(shown, Texts(ctl))
                Next
            End Using
        End Sub

        ''' <summary>
        ''' Line Setup: pipe 1's SPE slot 2 unassigned from its context menu; Line Monitor: pipe 1's H4
        ''' test digit stepped up with a click on its column header; MAC: port 1's first static
        ''' address deleted with the screen's Delete button. Configured, read back by another
        ''' connection, then undone.
        ''' </summary>
        <Theory>
        <InlineData("ValrevexGbeTdmSlots1", 0, "Tdm1AssignSts", 1, "-", "Assigned")>
        <InlineData("ValrevexGbeLineL", 4, "H4Xmt_2", 0, "1X", "0X")>
        <InlineData("ValrevexGbeMacAllowed1", 6, "MacAddr", 0, "00:00:00:00:00:00", "00:0A:5C:20:11:01")>
        Public Sub Edit_IsConfigured_AndUndone(control As String, group As Integer, datapoint As String, item As Integer, edited As String, served As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim ctl = Find(Of Control)(screen, control)
                ShowPageOf(ctl)
                w.OpenSession()
                Try
                    If control = "ValrevexGbeLineL" Then
                        Dim flags = System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance
                        GetType(Control).GetMethod("OnMouseDown", flags).Invoke(Find(Of Control)(ctl, "cmdIncH4"), New Object() {New MouseEventArgs(MouseButtons.Left, 1, 1, 1, 0)})
                    ElseIf control = "ValrevexGbeTdmSlots1" Then
                        Dim slot = Find(Of Label)(ctl, "AssignedSts1_2")
                        Assert.Equal("2", slot.Text)
                        ClickMenuPath(OpenContextMenu(slot, 1), "0")
                        Assert.Equal("-", slot.Text)
                    Else
                        Dim first = ctl.Controls.Cast(Of Control)().Single(Function(c) c.TabIndex = 20)
                        Assert.Equal(served, first.Text)
                        GetType(Control).GetMethod("OnClick", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(first, New Object() {EventArgs.Empty})
                        Find(Of Button)(screen, "cmdDelete").PerformClick()
                    End If
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(edited, w.ServiceValue(group, datapoint, item))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(served, w.ServiceValue(group, datapoint, item))
                Finally
                    w.Restore(group, datapoint, served, item)
                    If control = "ValrevexGbeMacAllowed1" Then w.Restore(group, "QvId", "1", item)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Line Setup: a smaller SPE slot count (Clear_Extra_Slots, as a port mode change calls it)
        ''' unassigns pipe 1's slot 2, beyond the count, and the unassignment is configured.
        ''' </summary>
        <Fact>
        Public Sub TdmSlots_SmallerSlotCount_UnassignsTheSlotsBeyond()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim ctl = Find(Of Global.VALREVEX.VALREVEX.valrevexGbeTdmSlots)(screen, "ValrevexGbeTdmSlots1")
                ShowPageOf(ctl)
                Dim slot = Find(Of Label)(ctl, "AssignedSts1_2")
                Assert.Equal("2", slot.Text)
                Assert.False(w.Main.UnitView.Screen.CanConfigure)     ' the screen's own count unassigns nothing
                w.OpenSession()
                Try
                    ctl.Clear_Extra_Slots(1)
                    Assert.Equal("-", slot.Text)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("-", w.ServiceValue(0, "Tdm1AssignSts", 1))
                Finally
                    w.Restore(0, "Tdm1AssignSts", "Assigned", 1)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Line Monitor: pipe 1's transmitted H4 byte is shown as two hex digits, for the test digit
        ''' of set _1 (firmware below 32: digit A gives 0A) and of set _2 (the served "0X" gives 0F).
        ''' </summary>
        <Theory>
        <InlineData(0, "H4Xmt_1", "xA", "x0", "0A")>
        <InlineData(64, "H4Xmt_2", "0X", "0X", "0F")>
        Public Sub LineMonitor_H4Byte_IsShownAsTwoHexDigits(firmware As Integer, datapoint As String, stored As String, served As String, shown As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim line = Find(Of Global.VALREVEX.VALREVEX.valrevexGbeLine)(screen, "ValrevexGbeLineL")
                ShowPageOf(line)
                w.OpenSession()
                Try
                    line.FirmwareVersion = firmware
                    line.UnitOption = 0
                    w.Restore(4, datapoint, stored)
                    WaitForRefresh()
                    Assert.Contains(shown, Texts(line))
                Finally
                    w.Restore(4, datapoint, served)
                End Try
            End Using
        End Sub

    End Class

End Namespace
