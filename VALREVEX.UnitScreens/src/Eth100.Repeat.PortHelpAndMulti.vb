' Screen handlers for a port-statistics unit control. Hover events on the uplink port and the
' connector picture write help text into lblHelp, and leave events clear it. Clicks on the
' connector picture are mapped from pixel position to one of the port radio buttons. ShowSonet and
' ShowSdh switch which of two line-port-mode controls is visible. A shift+right-click on the unit
' name shows a message box, and one on the paddleboard toggles Port0MII. Every event handler
' swallows any exception in an empty Catch.
Partial Public Class Eth100
    Inherits UnitBaseControl

    Private Sub Port10_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = "Display LAN switch uplink port statistics. This is Marvell port #10, referred to as the CPU port."
        Catch
        End Try
    End Sub

    Private Sub Port_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Setting an empty string leaves the help label blank until the next MouseEnter writes
            ' new text.
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub Multi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = "Click on an Ethernet port connector icon to select the statistics counters for that port. This has the same affect as selecting the radio-button for that port."
        Catch
        End Try
    End Sub

    Private Sub Multi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    Private Sub Multi_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            Dim x As Integer = e.X, y As Integer = e.Y
            ' The bounds are strict, so edge pixels select nothing; for example, a click at
            ' (70,75) checks Port0.
            If x > 40 And x < 100 And y > 63 And y < 86 Then
                Port0.Checked = True
            ElseIf x > 30 And x < 110 And y > 99 And y < 114 Then
                Port10.Checked = True
            ElseIf y > 140 And y < 173 Then
                ' The x bands meet without overlap, so x=29 picks Port1 and x=35 picks Port2, and
                ' a click outside every box changes no selection.
                If x > 12 And x < 30 Then
                    Port1.Checked = True
                ElseIf x > 29 And x < 44 Then
                    Port2.Checked = True
                ElseIf x > 43 And x < 56 Then
                    Port3.Checked = True
                ElseIf x > 55 And x < 69 Then
                    Port4.Checked = True
                ElseIf x > 68 And x < 82 Then
                    Port5.Checked = True
                ElseIf x > 81 And x < 94 Then
                    Port6.Checked = True
                ElseIf x > 93 And x < 107 Then
                    Port7.Checked = True
                ElseIf x > 106 And x < 122 Then
                    Port8.Checked = True
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub ShowSonet()
        ' The two mode controls are kept mutually exclusive, with one shown and the other hidden.
        LinePortMode.Visible = True
        LinePortMode1.Visible = False
    End Sub

    Private Sub ShowSdh()
        LinePortMode1.Visible = True
        LinePortMode.Visible = False
    End Sub

    Private Sub lblUnitName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            ' ModifierKeys is read late-bound from sender, and any failure there falls into the
            ' empty Catch.
            If e.Button = Windows.Forms.MouseButtons.Right And (sender.ModifierKeys And Keys.Shift) = Keys.Shift Then
                MessageBox.Show("This control was provided by R.D.K.", lblUnitName.Text, MessageBoxButtons.OK, MessageBoxIcon.None)
            End If
        Catch
        End Try
    End Sub

    Private Sub Paddleboard_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        Try
            If e.Button = Windows.Forms.MouseButtons.Right And (sender.ModifierKeys And Keys.Shift) = Keys.Shift Then
                ' Each qualifying click flips Port0MII visibility, so repeated clicks alternate
                ' between shown and hidden.
                Port0MII.Visible = Not (Port0MII.Visible)
            End If
        Catch
        End Try
    End Sub

End Class
