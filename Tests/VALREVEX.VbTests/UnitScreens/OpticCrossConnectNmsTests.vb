Imports System.Reflection

Namespace UnitScreens

    ''' <summary>
    ''' The NMS location of the SDH units' Cross-Connect tab, the JIFport grid of the CBW SONET
    ''' units and the CBW ports' slot/TU/VT columns of the STM-16 and OC-48 TSIs, each shown, edited
    ''' through the unit window, configured, read back through a second connection and undone.
    ''' </summary>
    <Collection("Unit screens")>
    Public Class OpticCrossConnectNmsTests

        ''' <summary>
        ''' Shows the tab page of the named control, with the control's errors (Init, refresh) collected
        ''' from the moment before its page is first shown.
        ''' </summary>
        Private Shared Function ShowPageOf(screen As Control, name As String, errors As List(Of String)) As Control
            Dim c = Find(Of Control)(screen, name)
            AddHandler CType(c, Global.VALREVEX.VALREVEX.valrevexCustomControl).OnError, Sub(ex, comment) errors.Add(comment & ": " & ex.Message)
            ScreenInput.ShowPageOf(c)
            Return c
        End Function

        ''' <summary>
        ''' The NMS location (valrevexStm4Nms, group 2) shows the served SOH; its context menu moves it to
        ''' a VC-4 (VC-4 #2: &amp;H1000 + &amp;H100; STM1cbw's single VC-4: &amp;H40), which is configured and
        ''' read back; Undo writes SOH (0) back.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM16", "NMSMain", "1/1", "VC-4 #2", "4352")>
        <InlineData("R1N2-STM4", "NMSMain", "1/1", "VC-4 #2", "4352")>
        <InlineData("R1N2-STM1CBW", "ValrevexStm4Nms1", "1/0", "VC-4 #1", "64")>
        Public Sub Nms_VcLocationPickedFromItsMenu_IsConfiguredAndUndone(unitName As String, nms As String, menuPath As String, shown As String, value As String)
            Using w As New UnitWindowOnStandIn()
                Dim errors As New List(Of String)
                Dim control = ShowPageOf(w.Open(unitName), nms, errors)
                Dim location = Find(Of Label)(control, "nmsMode")
                Assert.Empty(errors)
                Assert.True(control.Enabled)
                Assert.Equal("SOH", location.Text)
                w.OpenSession()
                Try
                    ClickMenuPath(OpenContextMenu(location, 1), menuPath)
                    Assert.Equal(shown, location.Text)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(value, w.ServiceValue(1, "NmsMode"))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("0", w.ServiceValue(1, "NmsMode"))
                Finally
                    w.Restore(1, "NmsMode", "0")
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' On the STM-16 the NMS menu's TU-12 items follow VcTugTypeIsTu3 VC-4 by VC-4, three TUG-3s each:
        ''' with entry 4 (VC-4 #2, TUG-3 #2) holding TU-3s, that item is not offered and VC-4 #3, TUG-3 #3
        ''' (entry 8) still is.
        ''' </summary>
        <Fact>
        Public Sub Nms_Stm16TugHoldingTu3s_IsNotOfferedForTu12()
            Using w As New UnitWindowOnStandIn()
                Dim errors As New List(Of String)
                Dim control = ShowPageOf(w.Open("R1N2-STM16"), "NMSMain", errors)
                ' The unit's refresh as the service sends it, with that entry read as True (the
                ' datapoint is read-only).
                Dim group = w.Unit.Groups()(1)
                Dim data = group.DatapointsValues()
                Dim tugTypes = CType(CType(data.GetValue(group.DatapointIndexByName("VcTugTypeIsTu3")), Array).Clone(), Array)
                tugTypes.SetValue("True", 4)
                data.SetValue(tugTypes, group.DatapointIndexByName("VcTugTypeIsTu3"))
                CType(control, Global.VALREVEX.VALREVEX.DatapointCustomControl).RefreshFromArray(data)
                Dim tu12 = OpenContextMenu(Find(Of Label)(control, "nmsMode"), 1).MenuItems(2)
                Assert.False(tu12.MenuItems(1).MenuItems(1).Enabled)
                Assert.True(tu12.MenuItems(2).MenuItems(2).Enabled)
                Assert.Empty(errors)
            End Using
        End Sub

        ''' <summary>
        ''' The JIFport grid (valrevexJIFport on VtAssign, group 1) shows the served VT 1 on JIFport 1,
        ''' slot 1 (0) and VT 2 on JIFport 2, slot 2 (9); a right-click on VT 1 unassigns it (7), which is
        ''' configured and read back; Undo puts it back on the grid.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-OC12")>
        <InlineData("R1N2-OC12B")>
        <InlineData("R1N2-OC48")>
        <InlineData("R1N2-OC3CBW")>
        Public Sub JifPort_VtUnassignedByRightClick_IsConfiguredAndUndone(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim errors As New List(Of String)
                Dim grid = ShowPageOf(w.Open(unitName), "ValrevexJIFport", errors)
                Dim vt1 = Find(Of Button)(grid, "vt1")
                Dim vt2 = Find(Of Button)(grid, "vt2")
                Assert.Empty(errors)
                Assert.True(grid.Enabled AndAlso vt1.Enabled)
                ' Placed on the grid (95, 150; cells 38 x 25), not in the unassigned rows above it.
                Assert.Equal(New Drawing.Point(97, 152), vt1.Location)
                Assert.Equal(New Drawing.Point(135, 177), vt2.Location)
                w.OpenSession()
                Try
                    GetType(Control).GetMethod("OnMouseDown", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(vt1, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 2, 2, 0)})
                    Assert.True(vt1.Top < 70)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("7", w.ServiceValue(0, "VtAssign", 0))
                    Assert.Equal("9", w.ServiceValue(0, "VtAssign", 1))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("0", w.ServiceValue(0, "VtAssign", 0))
                Finally
                    w.Restore(0, "VtAssign", "0", 0)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' The CBW port columns of the STM-16 and OC-48 TSIs (tab 2, port A) stay disabled while the port's
        ''' CBW mode is None, the screen's own rule (CBWPortStm16/CbwPortOC48 CbwCombo_TextChanged); a mode
        ''' that uses the column enables it, row 2 of the column is connected through its context menu
        ''' (slot 2 to TUG-3 #1 of VC-4 #1: 0; TU-12 / VT 2 to TU-12 #2 of TUG-3 #1, VC-4 #1: 3 * 1 + 0, or VT #2
        ''' of STS-1 #1: 2), configured and read back, and Undo writes the free value back.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM16", "S1", "PortSlot", "2/0/0/0", 1, "SlotA", 1, "0", "255")>
        <InlineData("R1N2-STM16", "TU", "PortTu", "1/0/0/1", 6, "PortA", 1, "3", "65535")>
        <InlineData("R1N2-OC48", "VT", "PortVT", "1/0/0/1", 6, "PortA", 1, "2", "65535")>
        Public Sub TsiPortColumn_EnabledByItsCbwMode_ConnectIsConfiguredAndUndone(unitName As String, mode As String, column As String, menuPath As String,
                                                                                  group As Integer, datapoint As String, item As Integer, connected As String, free As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim port = Find(Of Control)(Find(Of Control)(screen, "TsiMain"), "PortA")
                Dim errors As New List(Of String)
                Dim cells = ShowPageOf(port, column, errors)
                Assert.False(cells.Enabled)
                Pick(Find(Of ComboBox)(port, "CbwCombo"), mode)
                Assert.True(cells.Enabled)
                Dim rowHeight = CInt(cells.GetType().GetProperty("ItemHeight").GetValue(cells))
                w.OpenSession()
                Try
                    ClickMenuPath(OpenContextMenu(cells, CInt(rowHeight * 1.5)), menuPath)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(connected, w.ServiceValue(group, datapoint, item))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(free, w.ServiceValue(group, datapoint, item))
                    Assert.Empty(errors)
                Finally
                    w.Restore(group, datapoint, free, item)
                    w.Restore(6, "CbwMode", "None")
                End Try
            End Using
        End Sub

    End Class

End Namespace
