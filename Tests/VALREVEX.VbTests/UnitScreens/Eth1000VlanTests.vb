Namespace UnitScreens

    ''' <summary>
    ''' Eth1000's VLAN and Advanced pages on the stand-in unit R2N2-ETH1000. The port picked on
    ''' the VLANs page and its Port_Mode decide which composite controls the screen shows (Q-Trunk: QVLAN
    ''' members; QinP-Trunk: ranges and includes on the inner-tag tab; P-Trunk: D-PVLAN members); each
    ''' shown control is enabled, shows the service's values, and an edit in it is configured, read back
    ''' through a second connection and undone.
    ''' </summary>
    <Xunit.Collection("Unit screens")>
    Public Class Eth1000VlanTests

        Private Shared Sub ShowPage(tabs As TabControl, page As TabPage)
            If tabs.SelectedTab Is page Then Exit Sub
            tabs.SelectedTab = page
            WaitForRefresh()
        End Sub

        ''' <summary>The cell's value as the control shows it ("Include"/"-" for an include box).</summary>
        Private Shared Function Shown(cell As Control) As String
            If TypeOf cell Is CheckBox Then Return If(CType(cell, CheckBox).Checked, "Include", "-")
            Return cell.Text
        End Function

        ''' <summary>Edits the cell as the user does: a VID picked in its up-down list, a box ticked.</summary>
        Private Shared Sub Edit(cell As Control, value As String)
            If TypeOf cell Is CheckBox Then
                CType(cell, CheckBox).Checked = (value = "Include")
            ElseIf TypeOf cell Is NumericUpDown Then
                CType(cell, NumericUpDown).Value = CDec(value)
            Else
                ' The QVLAN lists run 4000 down to 1.
                CType(cell, DomainUpDown).SelectedIndex = 4000 - CInt(value)
            End If
            Application.DoEvents()
        End Sub

        <Theory>
        <InlineData(1, "", "QvLanMembers1", "Qvlan2", 15, "QVLan", 1, "160", "")>
        <InlineData(4, "tabQvlansQ", "QvRange1", "HiVid1", 18, "QVLan", 1, "415", "QvInclude4,QvRange2")>
        <InlineData(4, "tabQvlansQ", "QvInclude4", "Include4", 18, "QvInclude", 3, "Include", "QvRange1,QvRange2")>
        <InlineData(3, "", "PvlanInclude3", "Include4", 23, "P2_Trunk_Pvlans", 3, "Include", "PvlanMembers1,PvlanMembers2,PvlanMembers3,PvlanMembers4")>
        <InlineData(0, "", "ValrevexGbePTrunk1", "Vid4", 14, "Default Qvlan", 3, "400", "")>
        Public Sub Eth1000_VlanPages_ShowTheServicesValues_AndConfigureAnEdit(port As Integer, innerTab As String, control As String, cell As String, group As Integer, datapoint As String, item As Integer, changed As String, alsoShown As String)
            Using w As New UnitWindowOnStandIn()
                Dim screen = w.Open("R2N2-ETH1000")
                Dim ctl = Find(Of Control)(screen, control)
                Dim page As Control = ctl
                Do Until TypeOf page.Parent Is TabControl AndAlso page.Parent.Name = "MainTabControl"
                    page = page.Parent
                Loop
                ShowPage(CType(page.Parent, TabControl), CType(page, TabPage))
                If port > 0 Then
                    CType(Find(Of Control)(screen, "PortSelect3").Controls(port - 1), RadioButton).Checked = True
                    WaitForRefresh()
                End If
                If innerTab <> "" Then ShowPage(Find(Of TabControl)(screen, "TabControlQinQ"), Find(Of TabPage)(screen, innerTab))
                For Each name In {control}.Concat(alsoShown.Split({","c}, StringSplitOptions.RemoveEmptyEntries))
                    Dim c = Find(Of Control)(screen, name)
                    Assert.True(c.Visible AndAlso c.Enabled, name & " is not shown enabled")
                Next
                Dim target = Find(Of Control)(ctl, cell)
                Dim old As String = w.ServiceValue(group, datapoint, item)
                Assert.Equal(old, Shown(target))
                If alsoShown.StartsWith("PvlanMembers") Then
                    ' An included D-PVLAN shows its trunk VID (Advanced page's Default Qvlan).
                    Assert.Equal(w.ServiceValue(14, "Default Qvlan", 0), Find(Of Control)(Find(Of Control)(screen, "PvlanMembers1"), "Vid1").Text)
                End If
                w.OpenSession()
                Try
                    Edit(target, changed)
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Configure(False))
                    Assert.Equal(changed, w.ServiceValue(group, datapoint, item))
                    Assert.Equal(Global.VALREVEX.ConfigureResult.Success, w.Main.UnitView.Undo())
                    Assert.Equal(old, w.ServiceValue(group, datapoint, item))
                Finally
                    w.Restore(group, datapoint, old, item)
                End Try
            End Using
        End Sub

    End Class

End Namespace
