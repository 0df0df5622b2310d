Namespace UnitScreens

    ''' <summary>
    ''' The overhead allocation panel of the service units, the test-byte boxes of E1, JFDM
    ''' and JIFE1 and the B1 history table of the optic units, each on its unit's screen in the
    ''' client's unit window on the service stand-in.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class OverheadTestByteHistoryTests

        ''' <summary>
        ''' The panel shows the service's NMS location and channel bytes; an orderwire byte ticked on
        ''' the (remote) unit is configured, read back and undone.
        ''' </summary>
        <Theory>
        <InlineData("R1N1-SERV")>
        <InlineData("R2N2-SERV1")>
        <InlineData("R2N2-SERV2")>
        <InlineData("R2N2-IPSU")>
        <InlineData("R2N2-IPSU2")>
        Public Sub OverheadAlloc_ShowsTheChannelBytes_AndAnOrderwireByteIsConfiguredAndUndone(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim panel = Find(Of Control)(w.Open(unitName), "OverheadAlloc")
                ShowPageOf(panel)
                Assert.Null(w.Main.UnitView.LastError)
                Assert.True(panel.Enabled)
                Assert.True(panel.Visible)
                Assert.Equal("TOH", Find(Of ComboBox)(panel, "NmsModeComboBox").Text)
                Assert.True(Find(Of CheckBox)(panel, "Nms1").Checked)
                Assert.False(Find(Of CheckBox)(panel, "Nms4").Checked)
                Assert.True(Find(Of CheckBox)(panel, "Ow1").Checked)
                Dim ow2 = Find(Of CheckBox)(panel, "Ow2")
                Assert.False(ow2.Checked)
                w.OpenSession()
                Try
                    ow2.Checked = True
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("Enabled", w.ServiceValue(0, "OwChan", 2))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("-", w.ServiceValue(0, "OwChan", 2))
                Finally
                    w.Restore(0, "OwChan", "-", 2)
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' The test-byte box shows the byte the service transmits; another byte picked is configured,
        ''' read back and undone. On JIFE1 a row is active only once a slot names its VT (picked first, as
        ''' the user does); E1's row S and JFDM's rows 1 and 2 are the VTs the service has assigned.
        ''' </summary>
        <Theory>
        <InlineData("R2N2-E1", "XmtByteS", Nothing, Nothing)>
        <InlineData("R2N2-JFDM", "XmtByte1", Nothing, Nothing)>
        <InlineData("R2N2-JIFE1", "XmtByte1", "SlotS", " 1, 2")>
        Public Sub XmtByte_ShowsTheTestByte_AndAnotherByteIsConfiguredAndUndone(unitName As String, control As String, slot As String, slotItem As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen As Control = w.Open(unitName)
                Dim box = Find(Of ComboBox)(screen, control)
                Dim slotBox As Object = If(slot Is Nothing, Nothing, Find(Of ComboBox)(screen, slot))
                Dim slotName As String = If(slot Is Nothing, Nothing, CStr(slotBox.valrevexDpName))
                Dim slotOld As String = If(slot Is Nothing, Nothing, w.ServiceValue(0, slotName, CInt(slotBox.valrevexDpArrayIndex)))
                w.OpenSession()
                Try
                    If slot IsNot Nothing Then
                        ShowPageOf(box)
                        Assert.Equal("-", box.Text)
                        ShowPageOf(CType(slotBox, Control))
                        Pick(CType(slotBox, ComboBox), slotItem)
                    End If
                    ShowPageOf(box)
                    Assert.Null(w.Main.UnitView.LastError)
                    Assert.True(box.Enabled)
                    Assert.Equal("85", box.Text)
                    Pick(box, "170")
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("170", w.ServiceValue(0, "JvtXmtByte", 0))
                    Assert.Equal("On", w.ServiceValue(0, "JvtXmtTest", 0))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("85", w.ServiceValue(0, "JvtXmtByte", 0))
                Finally
                    w.Restore(0, "JvtXmtByte", "85", 0)
                    If slot IsNot Nothing Then w.Restore(0, slotName, slotOld, CInt(slotBox.valrevexDpArrayIndex))
                End Try
            End Using
        End Sub

        ''' <summary>
        ''' The B1 history shows the current count, the cells filled so far (the rest blank) and the
        ''' time to the next cell, as the service gives them.
        ''' </summary>
        <Theory>
        <InlineData("R1N2-STM16")>
        <InlineData("R1N2-OC3CBW")>
        <InlineData("R1N2-OC48")>
        <InlineData("R1N2-OC12B")>
        <InlineData("R1N2-OC12")>
        <InlineData("R1N2-STM4")>
        <InlineData("R1N2-STM1CBW")>
        Public Sub HistOc12_ShowsTheServicesCells(unitName As String)
            Using w As New UnitWindowOnStandIn()
                Dim hist = Find(Of Control)(w.Open(unitName), "ValrevexHistOc121")
                ShowPageOf(hist)
                Assert.Null(w.Main.UnitView.LastError)
                Assert.True(hist.Enabled)
                Dim cells = Find(Of Control)(hist, "pnlOc12Hist").Controls.Cast(Of Control)()
                Dim cell = Function(i As Integer) cells.Single(Function(c) c.TabIndex = i).Text
                Assert.Equal("2", cell(0))
                Assert.Equal("3", cell(3))
                Assert.Equal("12", cell(8))
                Assert.Equal("0", cell(12))
                Assert.Equal("", cell(13))
                Assert.Equal("Next Table Update: 7 minutes ", Find(Of Control)(hist, "lblTime").Text)
            End Using
        End Sub

    End Class

End Namespace
