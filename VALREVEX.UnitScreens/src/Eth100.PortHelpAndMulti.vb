' Shows hover help for the Ethernet port controls on this unit screen and lets a click on the
' Multi image select a port. Each MouseEnter handler writes a fixed sentence into lblHelp, and the
' shared MouseLeave handlers blank it, so the label holds text only while the pointer is over a
' control. Multi_MouseDown hit-tests the click against fixed pixel rectangles and checks the
' matching port control. Two helpers switch between the two line-port mode controls. A
' Shift+right-click handler flips the visibility of Port0MII.
Partial Public Class Eth100
    Inherits UnitBaseControl

    ''' <summary>
    ''' Every handler in this class wraps its work in Try with an empty Catch, so a failure while
    ''' setting the label or a control is dropped silently and the screen keeps its previous state.
    ''' </summary>
    Private Sub Port1_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port1.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #1 statistics. This is port #1 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port2_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port2.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #2 statistics. This is port #2 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port3_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port3.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #3 statistics. This is port #3 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port4_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port4.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #4 statistics. This is port #4 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port5_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port5.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #5 statistics. This is port #5 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port6_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port6.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #6 statistics. This is port #6 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port7_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port7.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #7 statistics. This is port #7 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Port8_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port8.MouseEnter
        Try
            lblHelp.Text = "Display Ethernet Port #8 statistics. This is port #8 on the LAN switch."
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Port10 gets its own wording because it is the switch uplink rather than a front-panel port,
    ''' yet it shares the same clearing handler on leave.
    ''' </summary>
    Private Sub Port10_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Port10.MouseEnter
        Try
            lblHelp.Text = "Display LAN switch uplink port statistics. This is Marvell port #10, referred to as the CPU port."
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Port0 and the "a" controls are listed here for leave, so moving off any of them also blanks
    ''' the label.
    ''' </summary>
    Private Sub Port_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Port0.MouseLeave, Port0a.MouseLeave, Port1.MouseLeave, Port10.MouseLeave, Port2.MouseLeave, Port2a.MouseLeave, Port3.MouseLeave, Port3a.MouseLeave, Port4.MouseLeave, Port4a.MouseLeave, Port5.MouseLeave, Port5a.MouseLeave, Port6.MouseLeave, Port6a.MouseLeave, Port7.MouseLeave, Port7a.MouseLeave, Port8.MouseLeave, Port8a.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ' Leaving the usage percentages, the MAC labels or the VTU entries clears their help text too,
    ' as leaving a port does.
    Private Sub Help_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles DropUseInAvPct.MouseLeave, DropUseInPkPct.MouseLeave, DropUseOutAvPct.MouseLeave, DropUseOutPkPct.MouseLeave, LUseInAvPct.MouseLeave, LUseInPkPct.MouseLeave, LUseOutAvPct.MouseLeave, LUseOutPkPct.MouseLeave, RUseInAvPct.MouseLeave, RUseInPkPct.MouseLeave, RUseOutAvPct.MouseLeave, RUseOutPkPct.MouseLeave, MacLft.MouseLeave, MacRt.MouseLeave, VtuEntries.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The text points the user at the icons because the click handler below maps icon areas onto
    ''' the same port controls as the radio buttons.
    ''' </summary>
    Private Sub Multi_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Multi.MouseEnter
        Try
            lblHelp.Text = "Click on an Ethernet port connector icon to select the statistics counters for that port. " & _
                "This has the same affect as selecting the radio-button for that port."
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Multi_MouseLeave(ByVal sender As Object, ByVal e As EventArgs) Handles Multi.MouseLeave
        Try
            lblHelp.Text = ""
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' e.X and e.Y are relative to Multi's own client area. Each test uses strict bounds and
    ''' returns on the first hit, and a click inside no rectangle changes nothing. The icon labels
    ''' in the comments run one higher than the controls, so "Eth1" checks Port0 and "Eth2" checks
    ''' Port1.
    ''' </summary>
    Private Sub Multi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Multi.MouseDown
        Try
            Dim x As Integer = e.X
            Dim y As Integer = e.Y
            ' Eth1
            If _
                x > 40 And x < 100 And y > 63 And y < 86 _
            Then
                Port0.Checked = True
                Return
            End If
            ' Eth10
            If _
                x > 30 And x < 110 And y > 99 And y < 114 _
            Then
                ' The Eth10 band (y 100 to 113) lies below the Eth1 band (y 64 to 85) with no
                ' overlap, so the order of these two tests does not decide any click.
                Port10.Checked = True
                Return
            End If
            ' Top Eth 2-9
            If _
            y > 140 And y < 173 _
            Then
                ' Eth2
                If _
                    x > 12 And x < 30 _
                Then
                    ' The row columns touch without overlapping. For example, a click at (50, 150)
                    ' passes the row test 140 < 150 < 173. It fails Eth2 (50 is not below 30) and
                    ' Eth3 (50 is not below 44), then matches Eth4 (43 < 50 < 56), so Port3 is
                    ' checked.
                    Port1.Checked = True
                    Return
                End If
                ' Eth3
                If _
                    x > 29 And x < 44 _
                Then
                    Port2.Checked = True
                    Return
                End If
                ' Eth4
                If _
                    x > 43 And x < 56 _
                Then
                    Port3.Checked = True
                    Return
                End If
                ' Eth5
                If _
                    x > 55 And x < 69 _
                Then
                    Port4.Checked = True
                    Return
                End If
                ' Eth6
                If _
                    x > 68 And x < 82 _
                Then
                    Port5.Checked = True
                    Return
                End If
                ' Eth7
                If _
                    x > 81 And x < 94 _
                Then
                    Port6.Checked = True
                    Return
                End If
                ' Eth8
                If _
                    x > 93 And x < 107 _
                Then
                    Port7.Checked = True
                    Return
                End If
                ' Eth9
                If _
                    x > 106 And x < 122 _
                Then
                    ' The last column ends at x = 121. A click further right in the row reaches no
                    ' test and leaves the selection unchanged.
                    Port8.Checked = True
                    Return
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' ShowSonet and ShowSdh always leave exactly one of LinePortMode and LinePortMode1 visible.
    ''' </summary>
    Private Sub ShowSonet()
        LinePortMode.Visible = True
        LinePortMode1.Visible = False
    End Sub

    Private Sub ShowSdh()
        LinePortMode1.Visible = True
        LinePortMode.Visible = False
    End Sub

    Private Sub Paddleboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' sender is typed Object, so ModifierKeys is resolved late-bound at run time. If the
            ' sender lacks that member, the exception is caught and nothing toggles. Both the
            ' right button and a held Shift key are required.
            If e.Button = System.Windows.Forms.MouseButtons.Right And (sender.ModifierKeys And System.Windows.Forms.Keys.Shift) = System.Windows.Forms.Keys.Shift Then
                Port0MII.Visible = Not Port0MII.Visible

            End If
        Catch ex As Exception
        End Try
    End Sub
End Class
