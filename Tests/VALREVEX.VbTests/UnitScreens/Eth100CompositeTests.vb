Namespace UnitScreens

    ''' <summary>
    ''' Eth100's composite controls on the stand-in unit R2N2-ETH100 (type 808): Port Details'
    ''' QVLAN static memberships (group port + 20) and SFP status (group port + 30) follow the port
    ''' picked; the Passed and Lost pages show the queue counters of groups 16 and 17.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Eth100CompositeTests

        ''' <summary>The texts of a control's cells (children with TabIndex below count), in TabIndex order.</summary>
        Private Shared Function Cells(ctrl As Control, count As Integer) As String()
            Return ctrl.Controls.Cast(Of Control)().Where(Function(c) c.TabIndex < count).OrderBy(Function(c) c.TabIndex).Select(Function(c) c.Text).ToArray()
        End Function

        ''' <summary>
        ''' Port 5 (module B, an SFP module): the members show the port's QVLANs and the SFP box its SFP;
        ''' a member typed in is configured, read back and undone; port 6 then shows its own.
        ''' </summary>
        <Fact>
        Public Sub PortDetails_MembersAndSfpFollowThePort_AndAMemberEditIsConfiguredAndUndone()
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH100")
                Dim members = Find(Of Control)(screen, "ValrevexQvLanMembers1")
                Dim sfp = Find(Of Control)(screen, "ValrevexSfpStatus1")
                ShowPageOf(members)
                Find(Of RadioButton)(screen, "Port5a").Checked = True
                WaitForRefresh()
                Assert.True(members.Enabled)
                Assert.Equal({"1", "105", "-"}, Cells(members, 3))
                Assert.True(sfp.Enabled)
                Assert.True(Find(Of Control)(screen, "grbSfpStatus").Visible)
                Assert.Equal("OPTOLINK", Find(Of Control)(sfp, "SfpVendor").Text)
                Assert.Equal("35 C", Find(Of Control)(sfp, "SfpTemperature").Text)
                Assert.Equal("-25.0 dBm", Find(Of Control)(sfp, "SfpRcvLevel").Text)

                w.OpenSession()
                Try
                    Find(Of TextBox)(Find(Of Control)(members, "cell3"), "TextBox1").Text = "300"
                    Assert.True(w.Main.UnitView.Screen.CanConfigure)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal("300", w.ServiceValue(24, "QVLan", 2))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal("0", w.ServiceValue(24, "QVLan", 2))
                Finally
                    w.Restore(24, "QVLan", "0", 2)
                End Try

                Find(Of RadioButton)(screen, "Port6a").Checked = True
                WaitForRefresh()
                Assert.Equal({"1", "106", "-"}, Cells(members, 3))
                Assert.Equal("36 C", Find(Of Control)(sfp, "SfpTemperature").Text)
            End Using
        End Sub

        ''' <summary>The Passed and Lost pages: the left line, right line and drop columns show the served counters (rows 7+ and 0-).</summary>
        <Theory>
        <InlineData("ValrevexQTraffPassed1", "3200", "200", "4800", "300", "1600", "100")>
        <InlineData("ValrevexQTraffLost1", "0", "30", "0", "45", "0", "15")>
        Public Sub PassedAndLost_ShowTheServedQueueCounters(control As String, leftFirst As String, leftLast As String, rightFirst As String, rightLast As String, dropFirst As String, dropLast As String)
            Using w As New UnitWindowOnStandIn()
                Dim counters = Find(Of Control)(w.Open("R2N2-ETH100"), control)
                ShowPageOf(counters)
                Assert.True(counters.Enabled)
                Dim shown = Cells(counters, 48)
                Assert.Equal({leftFirst, leftLast, rightFirst, rightLast, dropFirst, dropLast}, {shown(0), shown(15), shown(16), shown(31), shown(32), shown(47)})
            End Using
        End Sub

    End Class

End Namespace
