Namespace UnitScreens

    ''' <summary>
    ''' The DS0 Channels tables of the CDAX, JIF and JIFS units in the client's unit window
    ''' on the service stand-in: each port's table, picked by its radio button as the user does, is
    ''' enabled, raises no error and shows the service's channels; a channel edit made through the
    ''' table's own menu or button is configured, read back through another connection and undone.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Ds0ChannelTableTests

        ''' <summary>
        ''' Collects the errors the screen's channel tables raise from here on (the screen's TransferError
        ''' drops them): their Init runs when their port's collection is picked.
        ''' </summary>
        Private Shared Function TableErrors(parent As Control, Optional errors As List(Of String) = Nothing) As List(Of String)
            If errors Is Nothing Then errors = New List(Of String)
            For Each c As Control In parent.Controls
                If c.GetType().Name.StartsWith("valrevexChTbl") Then
                    AddHandler CType(c, Global.VALREVEX.VALREVEX.valrevexCustomControl).OnError, Sub(ex, comment) errors.Add(comment & ": " & ex.Message)
                End If
                TableErrors(c, errors)
            Next
            Return errors
        End Function

        ''' <summary>Shows the page that holds the port's radio button, picks the port and waits for the refresh.</summary>
        Private Shared Sub PickPort(screen As Control, radio As String)
            Dim rb As RadioButton = Find(Of RadioButton)(screen, radio)
            Dim page As Control = rb
            Do Until TypeOf page Is TabPage
                page = page.Parent
            Loop
            Find(Of TabControl)(screen, "MainTabControl").SelectedTab = CType(page, TabPage)
            Application.DoEvents()
            Assert.True(rb.Enabled, radio & " is not offered")
            rb.Checked = True
            WaitForRefresh()
        End Sub

        ''' <summary>The text of a row (1-based) of one of the table's columns.</summary>
        Private Shared Function Cell(table As Control, column As String, row As Integer) As String
            Return CStr(CallByName(Find(Of Control)(table, column), "Item", CallType.Get, row))
        End Function

        ''' <summary>
        ''' Picks each port (radio and table names hold "#" for the port letter), lastPort
        ''' last, and checks that its table is shown and enabled and shows the port's first unit (the
        ''' stand-in serves the same channels on these units). Returns the last port's table.
        ''' </summary>
        Private Shared Function ShowPorts(w As UnitWindowOnStandIn, screen As Control, radio As String, table As String, lastPort As String) As Control
            Dim t As Control = Nothing
            For Each p In "PQRS".Replace(lastPort, "") & lastPort
                PickPort(screen, radio.Replace("#", p))
                t = Find(Of Control)(screen, table.Replace("#", p))
                Assert.Null(w.Main.UnitView.LastError)
                Assert.True(t.Visible AndAlso t.Enabled, t.Name & " is not shown")
                Assert.Equal("CDR FXS 4WVF NX64".Split(" "c)("SRQP".IndexOf(p)), Cell(t, "UnitTypeColumn", 1))
            Next
            Return t
        End Function

        ''' <summary>
        ''' valrevexChTblCdax: each port shows its channels (port R is a bulk drop: types only); on
        ''' port S (share drop) channel 2 is forced offline through the force column's menu (shown by
        ''' the column's MouseUp, not as its ContextMenu), configured, read back, and undone.
        ''' </summary>
        <Theory>
        <InlineData("R1N1-CDAX")>
        <InlineData("R1N1-CDAXold")>
        <InlineData("R1N1-CDAXv3")>
        Public Sub Cdax_ChannelForce_IsConfiguredReadBackAndUndone(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim errors = TableErrors(screen)
                Dim t = ShowPorts(w, screen, "JvtPort#", "DS0Channels#", "S")
                Assert.False(Find(Of Control)(screen, "DS0ChannelsR").Controls.Find("ForceColumn", True).Single().Visible)
                Assert.Equal("Alert", Cell(t, "StatusColumn", 4))
                Assert.Equal("Standby", Cell(t, "OutputColumn", 4))
                Assert.Equal("Left", Cell(t, "PriorityColumn", 2))
                Assert.Empty(errors)
                Dim force As Control = Find(Of Control)(t, "ForceColumn")
                Assert.Equal("-", Cell(t, "ForceColumn", 2))
                w.OpenSession()
                Try
                    Dim flags = Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic
                    Dim y As Integer = CInt(CallByName(force, "ItemHeight", CallType.Get) * 1.5)
                    GetType(Control).GetMethod("OnMouseDown", flags).Invoke(force, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 1, y, 0)})
                    Dim menu = CType(t.GetType().GetProperty("cmForce", flags).GetValue(t), ContextMenu)
                    ClickMenuPath(menu, "0")
                    Assert.Equal("Forced", Cell(t, "ForceColumn", 2))
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("Forced", w.ServiceValue(3, "ChanForceS", 1))
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("-", w.ServiceValue(3, "ChanForceS", 1))
                Finally
                    w.Restore(3, "ChanForceS", "-", 1)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' JIFS (option 1) shows valrevexChTblJifs, JIFS2 (option 2) the tables without modes
        ''' (valrevexChTblJifsNoMode in ChTblJifs2); the screen disables the other kind
        ''' (JIFS.Screen.vb UpdateDs0ChannelTabFields). "Set all channels Right" of the priority menu is
        ''' configured as one bulk write (ChTblJifs: MultiPriority "Right" at item 0; NoMode: code 4 at
        ''' the port's item of the priority's init datapoint), read back and undone (ChTblJifs: bulk
        ''' "Left"; NoMode: each channel's priority back to Left).
        ''' </summary>
        <Theory>
        <InlineData("R2N2-JIFS", "DS0Channels#", "S", "MultiPriorityS", 0, "Right", "MultiPriorityS", "Left")>
        <InlineData("R2N2-JIFS2", "DS0Channels#2", "R", "ChanPriorityBulk", 1, "4", "ChanPriorityR", "True")>
        Public Sub Jifs_AllChannelsRight_IsConfiguredReadBackAndUndone(unitName As String, table As String, port As String,
                                                                       bulk As String, item As Integer, configured As String, undoDatapoint As String, undone As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                Dim errors = TableErrors(screen)
                Dim t = ShowPorts(w, screen, "Jvt#1", table, port)
                Assert.Empty(errors)
                Dim other = If(unitName = "R2N2-JIFS", "DS0ChannelsS2", "DS0ChannelsS")
                Assert.False(Find(Of Control)(screen, other).Enabled)
                Dim priority As Control = Find(Of Control)(t, "PriorityColumn")
                Assert.True(priority.Visible)
                Dim bulkOld = w.ServiceValue(2, bulk, item)
                w.OpenSession()
                Try
                    ClickMenuPath(OpenContextMenu(priority, CInt(CallByName(priority, "ItemHeight", CallType.Get) \ 2)), "4")
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(configured, w.ServiceValue(2, bulk, item))
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(undone, w.ServiceValue(2, undoDatapoint, 0))
                Finally
                    w.Restore(2, bulk, bulkOld, item)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' Checking a JIFS or JIFS2 table's "Clear channel tables" box and unchecking it again, with no
        ''' channel edit, leaves the table unedited (ChTblJifs2 holds the table without modes).
        ''' </summary>
        <Theory>
        <InlineData("R2N2-JIFS", "DS0ChannelsS", "JvtS1")>
        <InlineData("R2N2-JIFS2", "DS0ChannelsR2", "JvtR1")>
        Public Sub Jifs_ClearTablesCheckedAndUnchecked_LeavesNoEdit(unitName As String, table As String, radio As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open(unitName)
                PickPort(screen, radio)
                Dim t = Find(Of Control)(screen, table)
                Dim ctrl = CType(If(TypeOf t Is Global.VALREVEX.VALREVEX.DatapointCustomControl, t, t.Controls(0)), Global.VALREVEX.VALREVEX.DatapointCustomControl)
                Dim clear = Find(Of CheckBox)(t, "cmdClrTbls")
                clear.Checked = True
                Assert.True(ctrl.IsEdited)
                clear.Checked = False
                Assert.False(ctrl.IsEdited)
            End Using
        End Sub

        ''' <summary>
        ''' JIF's three tables (valrevexChTblJif, read-only channels) show their ports' channels; the
        ''' table's one edit, "Clear JVT-Q Channel Table", is configured as True at the port's item of
        ''' ClrChanTable. The control keeps no undo for it (UndoCount 0), so Undo writes nothing back.
        ''' </summary>
        <Fact>
        Public Sub Jif_ClearChannelTable_IsConfiguredAndReadBack()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-JIF")
                Dim errors = TableErrors(screen)
                Find(Of TabControl)(screen, "MainTabControl").SelectedIndex = 1
                WaitForRefresh()
                Assert.Null(w.Main.UnitView.LastError)
                For Each p In {"S:CDR", "R:FXS", "Q:4WVF"}
                    Dim t As Control = Find(Of Control)(screen, "Channels" & p(0))
                    Assert.True(t.Visible AndAlso t.Enabled)
                    Assert.Equal(p.Substring(2), Cell(t, "UnitTypeColumn", 1))
                Next
                Assert.Equal("Alert", Cell(Find(Of Control)(screen, "ChannelsQ"), "StatusColumn", 2))
                Assert.Empty(errors)
                w.OpenSession()
                Try
                    Find(Of CheckBox)(Find(Of Control)(screen, "ChannelsQ"), "cmdClrTbls").Checked = True
                    Assert.Equal(ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("True", w.ServiceValue(1, "ClrChanTable", 2))
                    Assert.Equal("False", w.ServiceValue(1, "ClrChanTable", 1))
                Finally
                    w.Restore(1, "ClrChanTable", "False", 2)
                End Try
            End Using
        End Sub

    End Class

End Namespace
