Namespace UnitScreens

    ''' <summary>
    ''' The Show VT and Show TU-12 pages. Their data table (valrevexJvtData or
    ''' valrevexTtuData) gets a port's group only when a port button of the page is checked; after the
    ''' pick the table is enabled and shows the data table the service holds in that port's group.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class ShowVtPagesTests

        <Theory>
        <InlineData("R2N2-JIF", "Show VT", "JvtQ")>
        <InlineData("R2N2-JIFTIE", "Show VT", "JvtQ")>
        <InlineData("R2N2-DS1Q", "Show VT", "JvtQ")>
        <InlineData("R2N2-JDS1", "Show VT", "JvtQ")>
        <InlineData("R2N2-JFDM", "Show VT", "Jvt3")>
        <InlineData("R2N2-JIFS", "Show VT", "JvtQ")>
        <InlineData("R2N2-JIFS2", "Show VT", "JvtP")>
        <InlineData("R2N2-T1E1", "Show VT/TU", "rbSlot3")>
        <InlineData("R2N2-E1", "Show TU-12", "JvtR")>
        <InlineData("R2N2-PTIE", "Show TU-12", "Jvt3")>
        <InlineData("R2N3-VM10", "Show VT", "Jvt7R")>
        <InlineData("R1N1-CDAX", "Show VT", "JvtSlot7")>
        <InlineData("R1N1-CDAXold", "Show VT", "JvtSlot2")>
        <InlineData("R1N1-CDAXv3", "Show VT", "JvtSlot7")>
        <InlineData("R2N2-ET10", "Show VT", "Jvt2")>
        <InlineData("R2N2-ETHR", "Show VT", "Jvt2")>
        Public Sub APickedPortFillsTheTable(unit As String, page As String, port As String)
            Using w As New UnitWindowOnStandIn()
                Dim tab As TabPage = w.Open(unit).Controls.Find("MainTabControl", True).OfType(Of TabControl)().SelectMany(Function(t) t.TabPages.Cast(Of TabPage)()).Single(Function(p) p.Text = page)
                CType(tab.Parent, TabControl).SelectedTab = tab
                WaitForRefresh()
                Dim table As Control = ShownTable(tab)
                Dim before As Integer = CInt(CallByName(table, "valrevexGrpIndex", CallType.Get))
                Assert.NotEqual(0, before)

                Find(Of RadioButton)(tab, port).PerformClick()
                WaitForRefresh()

                table = ShownTable(tab)
                Dim group As Integer = CInt(CallByName(table, "valrevexGrpIndex", CallType.Get))
                Assert.NotEqual(before, group)
                Assert.Null(w.Main.UnitView.LastError)
                Assert.True(table.Enabled)
                Dim served As String = w.ServiceValue(group - 1, CStr(CallByName(table, "valrevexDpName", CallType.Get)))
                Assert.Equal(Hex(CInt(served)), Find(Of Control)(table, "B1F1R1").Text)
                Assert.Equal(Hex(CInt(served)), Find(Of Control)(table, "B3F4R9").Text)
            End Using
        End Sub

        ''' <summary>
        ''' Each screen keeps one cache of its slot or port assignment that every tab's alerts write,
        ''' so the page keeps its table and its port buttons after every other tab has been shown.
        ''' </summary>
        <Theory>
        <InlineData("R1N1-CDAX", "Show VT")>
        <InlineData("R1N1-CDAXv3", "Show VT")>
        <InlineData("R2N2-E1", "Show TU-12")>
        <InlineData("R2N2-DS1Q", "Show VT")>
        <InlineData("R2N2-JIFS", "Show VT")>
        <InlineData("R2N2-JIFE1", "Show VT")>
        Public Sub ThePageKeepsItsPortsAfterTheOtherTabs(unit As String, page As String)
            Using w As New UnitWindowOnStandIn()
                Dim main As TabControl = Find(Of TabControl)(w.Open(unit), "MainTabControl")
                Dim tab As TabPage = main.TabPages.Cast(Of TabPage)().Single(Function(p) p.Text = page)
                Dim others As TabPage() = Descendants(main).OfType(Of TabPage)().Where(Function(p) p IsNot tab AndAlso Not tab.Contains(p)).ToArray()
                ' JifE1 applies its E1 selection to the VT buttons when the page is shown again (JifE1.ConfigureAndSlotHandlers.vb:177).
                ShowPageOf(tab)
                ShowPageOf(others(0))
                ShowPageOf(tab)
                Dim ports As String() = EnabledPorts(tab)
                Assert.NotEmpty(ports)
                For Each other As TabPage In others
                    ShowPageOf(other)
                Next
                ShowPageOf(tab)
                Assert.Null(w.Main.UnitView.LastError)
                Assert.Equal(ports, EnabledPorts(tab))
                Assert.NotNull(ShownTable(tab))
            End Using
        End Sub

        Private Shared Function EnabledPorts(tab As TabPage) As String()
            Return Descendants(tab).OfType(Of RadioButton)().Where(Function(b) b.Enabled).Select(Function(b) b.Name).OrderBy(Function(n) n).ToArray()
        End Function

        ''' <summary>The data table the page shows (T1E1's page holds a VT and a TU-12 one, one shown per mode).</summary>
        Private Shared Function ShownTable(tab As TabPage) As Control
            Return Descendants(tab).Single(Function(c) c.Visible AndAlso (TypeOf c Is Global.VALREVEX.VALREVEX.valrevexJvtData OrElse TypeOf c Is Global.VALREVEX.VALREVEX.valrevexTtuData))
        End Function

        Private Shared Function Descendants(c As Control) As IEnumerable(Of Control)
            Return c.Controls.Cast(Of Control)().SelectMany(Function(x) {x}.Concat(Descendants(x)))
        End Function
    End Class

End Namespace
