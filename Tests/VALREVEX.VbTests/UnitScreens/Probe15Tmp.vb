Namespace UnitScreens
    Public Class Probe15Tmp
        <Fact>
        Public Sub Probe15()
            Dim names = {"JIFTIE", "JIF", "DS1Q", "E1", "JDS1", "JFDM", "JIFE1", "PTIE", "T1E1"}
            Using w As New UnitWindowOnStandIn()
                Dim sb As New System.Text.StringBuilder()
                For Each n In names
                    Dim s As Control = w.Open("R2N2-" & n)
                    sb.AppendLine("=== " & n & " " & If(s Is Nothing, "NOTHING", s.GetType().Name) & " err=" & If(w.Main.UnitView.LastError Is Nothing, "", w.Main.UnitView.LastError.ToString()))
                    If s Is Nothing Then Continue For
                    Dim walk As Action(Of Control) = Nothing
                    walk = Sub(c As Control)
                               For Each ch As Control In c.Controls
                                   If TypeOf ch Is Global.VALREVEX.VALREVEX.valrevexComboBox OrElse TypeOf ch Is Global.VALREVEX.VALREVEX.valrevexLabel OrElse TypeOf ch Is RadioButton OrElse TypeOf ch Is CheckBox Then
                                       Dim items As String = ""
                                       If TypeOf ch Is ComboBox Then items = String.Join("|", CType(ch, ComboBox).Items.Cast(Of Object)().Select(Function(o) o.ToString()))
                                       Dim dis As String = ""
                                       Try
                                           dis = CStr(CallByName(ch, "valrevexDisableText", CallType.Get))
                                       Catch
                                       End Try
                                       sb.AppendLine(String.Format("  {0} {1} vis={2} en={3} dis={6} text=[{4}] items=[{5}]", ch.GetType().Name, ch.Name, ch.Visible, ch.Enabled, ch.Text, items, dis))
                                   End If
                                   walk(ch)
                               Next
                           End Sub
                    walk(s)
                Next
                System.IO.File.WriteAllText("/tmp/s15/probe/out.txt", sb.ToString())
            End Using
        End Sub
    End Class
End Namespace
