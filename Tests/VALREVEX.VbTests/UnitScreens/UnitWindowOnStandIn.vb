Namespace UnitScreens

    ''' <summary>
    ''' The unit screen tests run on their own: WinForms windows built on several test threads at
    ''' once crash Mono's drawing library.
    ''' </summary>
    <CollectionDefinition("Unit screens", DisableParallelization:=True)>
    Public Class UnitScreensCollection
    End Class

    ''' <summary>
    ''' The client's unit window on the service stand-in, opened as the unit-host tests open it:
    ''' MainForm created with the stand-in server (as CH7Engine does after the licence check), the
    ''' unit selected, the unit window opened; configuration sessions are opened directly, behind
    ''' the login dialog's PIN check.
    ''' </summary>
    Public Class UnitWindowOnStandIn
        Implements IDisposable

        Public ReadOnly Server As Global.VALREVEX.Service.Data.IServer
        Public ReadOnly Main As Global.VALREVEX.MainForm
        Private m_Session As Integer

        Public Sub New()
            Server = New Global.VALREVEX.Service.Data.COM.Server(New Global.VALREVEX.TextLogProvider(Nothing))
            For i As Integer = 1 To 200
                If Server.Root IsNot Nothing Then Exit For
                System.Threading.Thread.Sleep(50)
            Next
            Main = New Global.VALREVEX.MainForm(Server, Nothing, Nothing)
            Main.Show()
            Application.DoEvents()
        End Sub

        ''' <summary>Opens the unit window of the unit and returns the screen it shows.</summary>
        Public Function Open(unitName As String) As Control
            Assert.True(Main.SelectUnit(unitName))
            Assert.True(Main.OpenUnitWindow())
            Application.DoEvents()
            Return CType(Main.UnitView.Screen, Control)
        End Function

        Public ReadOnly Property Unit As Global.VALREVEX.Service.Data.IUnit
            Get
                Return Main.UnitView.Unit
            End Get
        End Property

        Public Shared Function Find(Of T As Control)(parent As Control, name As String) As T
            Return CType(parent.Controls.Find(name, True).Single(), T)
        End Function

        ''' <summary>Opens a configuration session (closed again by Dispose).</summary>
        Public Sub OpenSession()
            m_Session = Server.CreateConfigSessionOld("admin", Global.VALREVEX.Static.GetPsw("admin"), 600)
            Assert.NotEqual(0, m_Session)
        End Sub

        ''' <summary>The unit's value of a datapoint item as the service has it now (read by another connection).</summary>
        Public Function ServiceValue(group As Integer, datapoint As String, Optional item As Integer = 0) As String
            Using other As New Global.VALREVEX.Service.Data.COM.Server(New Global.VALREVEX.TextLogProvider(Nothing))
                For i As Integer = 1 To 200
                    If other.Root IsNot Nothing Then Exit For
                    System.Threading.Thread.Sleep(50)
                Next
                Dim u As Global.VALREVEX.Service.Data.IUnit = CType(other.GetEntityByID(Unit.PhysicalID), Global.VALREVEX.Service.Data.IUnit)
                Dim g As Global.VALREVEX.Service.Data.IGroup = u.Groups()(group)
                u.RefreshSubscription(group)
                Return g.Datapoints.Single(Function(d) d.Name = datapoint).Value(item)
            End Using
        End Function

        ''' <summary>Writes a value straight to the service (to put back what a test changed).</summary>
        Public Sub Restore(group As Integer, datapoint As String, value As String, Optional item As Integer = 0)
            Dim dp As Integer = Unit.Groups()(group).DatapointIndexByName(datapoint)
            Server.SetDatapointValue(CULng(Unit.PhysicalID), CUInt(group), CUInt(dp), CUInt(item), m_Session, value)
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If m_Session <> 0 Then Server.KillConfigSession()
            ' Not Close(): closing the main window ends the application (Application.Exit).
            Main.Dispose()
            Server.Dispose()
            ' libgdiplus frees fonts through fontconfig, which is not thread-safe under Mono: the screen's
            ' fonts are finalized now, while this thread waits, not while the next test draws.
            GC.Collect()
            GC.WaitForPendingFinalizers()
        End Sub
    End Class

End Namespace

Namespace UnitScreens

    ''' <summary>
    ''' What a person does on a unit screen in the screen tests: find a control, pick a combo box item,
    ''' open a combo box's list, read its items, wait for the screen's refresh.
    ''' </summary>
    Public Module ScreenInput

        ''' <summary>The screen reads its page's datapoints on its next refresh tick (1 s).</summary>
        Public Sub WaitForRefresh()
            Dim until As Date = Date.Now.AddMilliseconds(2500)
            Do While Date.Now < until
                Application.DoEvents()
                System.Threading.Thread.Sleep(50)
            Loop
        End Sub

        ''' <summary>Shows the tab page (and every page around it) that holds the control, as a user clicks them, and waits for the refresh.</summary>
        Public Sub ShowPageOf(ctrl As Control)
            Dim pages As New List(Of TabPage)
            Dim c As Control = ctrl
            Do Until c Is Nothing
                If TypeOf c Is TabPage Then pages.Insert(0, CType(c, TabPage))
                c = c.Parent
            Loop
            For Each page In pages
                CType(page.Parent, TabControl).SelectedTab = page
            Next
            WaitForRefresh()
        End Sub

        Public Function Find(Of T As Control)(parent As Control, name As String) As T
            Return UnitWindowOnStandIn.Find(Of T)(parent, name)
        End Function

        ''' <summary>Picks an item of a screen's combo box, as the user does.</summary>
        Public Sub Pick(cb As ComboBox, item As String)
            Dim index As Integer = cb.Items.IndexOf(item)
            Assert.True(index >= 0, cb.Name & " has no item " & item)
            cb.SelectedIndex = index
            Application.DoEvents()
        End Sub

        ''' <summary>Opens a combo box's list (raises its DropDown, as a click on the arrow does).</summary>
        Public Sub DropDown(cb As ComboBox)
            GetType(ComboBox).GetMethod("OnDropDown", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(cb, New Object() {EventArgs.Empty})
        End Sub

        ''' <summary>
        ''' Right-clicks c at height y (a grid notes the row) and opens its context menu there, as the
        ''' user does: the menu's Popup runs with c as its source control.
        ''' </summary>
        Public Function OpenContextMenu(c As Control, y As Integer) As ContextMenu
            Dim flags = System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance
            GetType(Control).GetMethod("OnMouseDown", flags).Invoke(c, New Object() {New MouseEventArgs(MouseButtons.Right, 1, 1, y, 0)})
            GetType(ContextMenu).GetField("src_control", flags).SetValue(c.ContextMenu, c)
            GetType(ContextMenu).GetMethod("OnPopup", flags).Invoke(c.ContextMenu, New Object() {EventArgs.Empty})
            Return c.ContextMenu
        End Function

        ''' <summary>Follows a menu path ("2/1/0": item indices), opening each submenu on the way, and clicks its last item.</summary>
        Public Sub ClickMenuPath(menu As Menu, path As String)
            Dim indices = path.Split("/"c)
            For i As Integer = 0 To indices.Length - 1
                Dim item = menu.MenuItems(CInt(indices(i)))
                Assert.True(item.Enabled, item.Text & " is not offered")
                If i < indices.Length - 1 Then
                    GetType(MenuItem).GetMethod("OnPopup", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance).Invoke(item, New Object() {EventArgs.Empty})
                Else
                    item.PerformClick()
                End If
                menu = item
            Next
        End Sub

        Public Function Items(cb As ComboBox) As String()
            Return cb.Items.Cast(Of Object)().Select(Function(o) o.ToString()).ToArray()
        End Function

        ''' <summary>
        ''' Answers the next modal box titled title by clicking its button (from another thread: the
        ''' box blocks the test's). The function returned waits for that and gives the box's message
        ''' (Nothing when no box opened); call it once the screen's call has returned.
        ''' </summary>
        Public Function AnswerBox(title As String, button As String) As Func(Of String)
            Dim message As String = Nothing
            Dim answer As New System.Threading.Thread(
                Sub()
                    For i As Integer = 1 To 300
                        System.Threading.Thread.Sleep(100)
                        Dim box As Form = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = title)
                        Dim click As Button = If(box Is Nothing, Nothing, box.Controls.OfType(Of Button)().FirstOrDefault(Function(b) b.Text = button))
                        If click IsNot Nothing Then
                            box.Invoke(Sub()
                                           Dim text = box.GetType().GetField("msgbox_text", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic)
                                           message = If(text Is Nothing, box.Text, CStr(text.GetValue(box)))
                                           click.PerformClick()
                                       End Sub)
                            Exit Sub
                        End If
                    Next
                End Sub)
            answer.IsBackground = True
            answer.Start()
            Return Function()
                       answer.Join()
                       Return message
                   End Function
        End Function

    End Module

End Namespace
