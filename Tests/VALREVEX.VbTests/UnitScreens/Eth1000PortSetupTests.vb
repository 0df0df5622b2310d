Namespace UnitScreens

    ''' <summary>
    ''' Eth1000's Port Setup and Port Details pages (R2N2-ETH1000 on the service stand-in): their
    ''' composite controls are enabled by the screen's own rules, show the service's values, and an edit on
    ''' the page is configured, read back through a second connection and undone.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Eth1000PortSetupTests

        ''' <summary>The control and its parents are enabled (a failed Init leaves a control disabled).</summary>
        Private Shared Function EnabledOnScreen(c As Control) As Boolean
            Do While c IsNot Nothing
                If Not c.Enabled Then Return False
                c = c.Parent
            Loop
            Return True
        End Function

        ''' <summary>
        ''' shown: "Control/Child=text" (or "Control=text" for the control's own text), ';'-separated. The
        ''' edit is made on the control's child named editName (a check box is ticked, a combo box gets
        ''' newValue) and lands in item of datapoint in group 2 (the designers' group 3).
        ''' </summary>
        <Theory>
        <InlineData("TabSummary", 0, "ValrevexGbeSummary1/VLanId2=2;ValrevexGbeSummaryEth1/LanType-31=SMF;ValrevexGbeSecCount1/LearnCount2=5;ValrevexGbeLearn1/SecurityMode1=Normal;ValrevexGbeIntruder1/IntruderMac1=-;ValrevexGbeStatus1/PortStatus1=OK",
            "ValrevexGbeLearn1", "HibernateEnable1", "HibernateOnDisconnect", 0, "-", "Enable")>
        <InlineData("TabDetails", 6, "ValrevexGbePortStatus1=OK;ValrevexGbeEType1/EtherType=8100;ValrevexGbeInRateLimit1/InRateLimit1=Unlimited;ValrevexGbePriority1/PrioritySource=802.1p;ValrevexSfpStatus1/SfpVendor=FINISAR CORP.;ValrevexGbeSfpStatus1=",
            "ValrevexGbeEType1", "EtherType", "EtherType", 5, "8100", "9100")>
        Public Sub PortPage_ControlsShowTheServedValues_AndAnEditIsConfiguredAndUndone(page As String, port As Integer, shown As String,
                editControl As String, editName As String, datapoint As String, item As Integer, oldValue As String, newValue As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Find(Of TabControl)(screen, "MainTabControl").SelectedTab = Find(Of TabPage)(screen, page)
                WaitForRefresh()
                If port > 0 Then
                    CType(Find(Of Control)(screen, "PortSelect2").Controls(port - 1), RadioButton).Checked = True
                    WaitForRefresh()
                End If
                For Each entry In shown.Split(";"c)
                    Dim path = entry.Split("="c)(0).Split("/"c)
                    Dim ctl = Find(Of Control)(screen, path(0))
                    Assert.True(EnabledOnScreen(ctl), path(0) & " is disabled")
                    Dim shownBy = If(path.Length = 1, ctl, Find(Of Control)(ctl, path(1)))
                    Assert.Equal(entry.Substring(entry.IndexOf("="c) + 1), shownBy.Text)
                Next
                w.OpenSession()
                Try
                    Dim edit = Find(Of Control)(Find(Of Control)(screen, editControl), editName)
                    If TypeOf edit Is CheckBox Then
                        CType(edit, CheckBox).Checked = True
                    Else
                        Pick(CType(edit, ComboBox), newValue)
                    End If
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(newValue, w.ServiceValue(2, datapoint, item))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(oldValue, w.ServiceValue(2, datapoint, item))
                Finally
                    w.Restore(2, datapoint, oldValue, item)
                End Try
            End Using
        End Sub

        ''' <summary>Port Summary: a port's learned-address count offers its Clear menu, and the clear is configured to the port's item.</summary>
        <Fact>
        Public Sub LearnCount_ClearFromItsMenu_IsConfigured()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Find(Of TabControl)(screen, "MainTabControl").SelectedTab = Find(Of TabPage)(screen, "TabSummary")
                WaitForRefresh()
                Dim count = Find(Of Control)(Find(Of Control)(screen, "ValrevexGbeSecCount1"), "LearnCount2")
                Dim menu = count.ContextMenuStrip
                Assert.NotNull(menu)
                w.OpenSession()
                Try
                    ' As a right click opens it: the menu notes the count as its source, then shows.
                    GetType(ContextMenuStrip).GetMethod("SetSourceControl", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(menu, New Object() {count})
                    menu.Show(count, New Drawing.Point(1, 1))
                    menu.Items(0).PerformClick()
                    menu.Close()
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("True", w.ServiceValue(3, "MacPortClr", 1))
                Finally
                    w.Restore(3, "MacPortClr", "False", 1)
                End Try
            End Using
        End Sub

    End Class

End Namespace
