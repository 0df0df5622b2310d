' Drives the port statistics and TDM pipe selectors of the Eth1000 unit screen. A port choice,
' made with the radio buttons or by clicking the connector image, goes to flipPort. flipPort
' points the statistics display and its clear control at group portnum + 24 and resets the
' matching data collection. Two sets of four pipe radio buttons choose a group for the
' passed-traffic view (36 to 39) or the lost-traffic view (40 to 43). Each set records its 1-based
' choice in a group box Tag, which UpdatePassedView and UpdateLostView compare against to decide
' whether an alert concerns the pipe on screen. Hover handlers fill lblHelp and clear it again.
Imports VCNLib
Partial Public Class Eth1000
   Inherits UnitBaseControl

   ''' <summary>
   ''' Any exception is swallowed, but the Finally block still restores the normal cursor.
   ''' </summary>
   Private Sub flipPort(ByVal portnum As Integer)
      Try
         Cursor = Cursors.WaitCursor
         ' The Tag holds the zero-based port index, so port 1 is stored as 0.
         grbPortSel.Tag = portnum - 1
         grbFrameCounts.Enabled = True
         ' Port groups start after 24, so port 1 uses group 25 and port 10 uses group 34. The
         ' clear control is pointed at the same group so it clears the counters being shown.
         ValrevexGbeStats1.valrevexGrpIndex = portnum + 24
         clrCounters.valrevexGrpIndex = portnum + 24
         ResetStats()
         ' The collection index depends on firmware version. Below version 64 the tab's own index
         ' is used; from 64 up it is one less. With TabPortStats at index 5, that is collection 5
         ' or collection 4.
         If Unit.Version < 64 Then
            ResetCollection(MainTabControl.TabPages.IndexOf(TabPortStats), False)
         Else
            ResetCollection(MainTabControl.TabPages.IndexOf(TabPortStats) - 1, False)
         End If

      Catch
      Finally
         Cursor = Cursors.Default
      End Try

   End Sub

   Private Sub ResetStats()
      ValrevexGbeStats1.Reset()
   End Sub

   Private Sub Multi_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Multi.MouseEnter
      Try
         lblHelp.Text = "Click on an Ethernet port connector icon to select the statistics counters for that port. This has the same affect as selecting the radio-button for that port."
      Catch
      End Try
   End Sub

   Private Sub Multi_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Multi.MouseLeave
      Try
         lblHelp.Text = ""
      Catch
      End Try
   End Sub

   ''' <summary>
   ''' Hit-tests the click in pixel coordinates against the connector image using strict bounds. Two
   ''' 23-pixel squares at x 57..79 select ports 9 and 10. The row at y 137..159 is split into
   ''' narrow columns for ports 1 to 8.
   ''' </summary>
   Private Sub Multi_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Multi.MouseDown
      Try
         Dim xPos As Integer = e.X
         Dim yPos As Integer = e.Y
         If xPos > 56 And xPos < 80 And yPos > 60 And yPos < 84 Then
            PortSelect1.SelectedPort = 9
            Exit Sub
         End If
         ' Ports 9 and 10 are selected without checking PortEnabled, unlike ports 1 to 8.
         If xPos > 56 And xPos < 80 And yPos > 94 And yPos < 118 Then
            PortSelect1.SelectedPort = 10
            Exit Sub
         End If

         ' Example: a click at (35, 150) falls in column x 30..41, so it selects port 2, but only
         ' if PortEnabled(1) is true. A click on a disabled port changes nothing.
         If yPos > 136 And yPos < 160 Then
            If xPos > 18 And xPos < 30 Then
               If PortSelect1.PortEnabled(0) Then PortSelect1.SelectedPort = 1
            ElseIf xPos > 29 And xPos < 42 Then
               If PortSelect1.PortEnabled(1) Then PortSelect1.SelectedPort = 2
            ElseIf xPos > 41 And xPos < 54 Then
               If PortSelect1.PortEnabled(2) Then PortSelect1.SelectedPort = 3
            ElseIf xPos > 53 And xPos < 66 Then
               If PortSelect1.PortEnabled(3) Then PortSelect1.SelectedPort = 4
            ElseIf xPos > 65 And xPos < 78 Then
               If PortSelect1.PortEnabled(4) Then PortSelect1.SelectedPort = 5
            ElseIf xPos > 77 And xPos < 90 Then
               If PortSelect1.PortEnabled(5) Then PortSelect1.SelectedPort = 6
            ElseIf xPos > 89 And xPos < 102 Then
               If PortSelect1.PortEnabled(6) Then PortSelect1.SelectedPort = 7
            ElseIf xPos > 101 And xPos < 114 Then
               If PortSelect1.PortEnabled(7) Then PortSelect1.SelectedPort = 8
            End If
         End If

      Catch
      End Try
   End Sub

   Private Sub StatsMode_Changed(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatsMode.TextChanged
      ' Any text other than exactly "Input", including an empty box, selects mode 2.
      If CType(StatsMode, ComboBox).Text = "Input" Then ValrevexGbeStats1.StatsMode = 1 Else ValrevexGbeStats1.StatsMode = 2
   End Sub

   Private Sub FwVersion7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      ' VB's And does not short-circuit, so every test runs. Empty text and the "-" placeholder
      ' are not passed to FwVersion.
      If ShowVersionChange And CType(FwVersion7, Label).Text <> "" And CType(FwVersion7, Label).Text <> "-" Then
         FwVersion(CType(FwVersion7, Label).Text)
      End If
   End Sub

   ''' <summary>
   ''' Acts only when the alert index matches the zero-based selected pipe. The alert's current
   ''' Value is mapped through ValueTag to a code. The left side is highlighted for codes below 3 or
   ''' equal to 4, and the right side for codes below 4. So code 3 lights only the right side, code
   ''' 4 only the left, and code 5 neither.
   ''' </summary>
   Private Sub UpdatePassedView(ByVal Index As Integer)
      ' grbTdmSel.Tag is set to 1..4 by the TdmSel handlers, so subtracting 1 gives the
      ' alertTopology index.
      If Index = grbTdmSel.Tag - 1 Then
         If alertTopology(Index) Is Nothing Then Exit Sub
         Dim lefthghl As Boolean
         Dim righthghl As Boolean
         Dim tmp As Integer = alertTopology(Index).ValueTag(alertTopology(Index).Value)
         lefthghl = tmp < 3 Or tmp = 4
         righthghl = tmp < 4
         'start doing the actual update to our view
         If ValrevexGbeTraffPassed1.valrevexShowLeft <> lefthghl Then ValrevexGbeTraffPassed1.valrevexShowLeft = lefthghl
         If ValrevexGbeTraffPassed1.valrevexShowRight <> righthghl Then ValrevexGbeTraffPassed1.valrevexShowRight = righthghl
      End If
   End Sub

   Private Sub TdmSel1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TdmSel1.CheckedChanged
      ' Only the newly checked button acts; the CheckedChanged event of the button being unchecked
      ' is ignored.
      If TdmSel1.Checked Then
         flipGrp1(36)
         grbTdmSel.Tag = 1
      End If
   End Sub

   Private Sub TdmSel2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TdmSel2.CheckedChanged
      If TdmSel2.Checked Then
         flipGrp1(37)
         grbTdmSel.Tag = 2
      End If
   End Sub

   Private Sub TdmSel3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TdmSel3.CheckedChanged
      If TdmSel3.Checked Then
         flipGrp1(38)
         grbTdmSel.Tag = 3
      End If
   End Sub

   Private Sub TdmSel4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TdmSel4.CheckedChanged
      If TdmSel4.Checked Then
         flipGrp1(39)
         grbTdmSel.Tag = 4
      End If
   End Sub

   ''' <summary>
   ''' Points the passed-traffic display at group 36..39 and names the matching clear data point,
   ''' for example group 38 gives "clrTdm3Counts". Any other group number leaves the name unchanged.
   ''' Errors go to TransferError, tagged with this method's name.
   ''' </summary>
   Private Sub flipGrp1(ByVal grpnum As Integer)
      Dim tmp As Integer
      Try
         Cursor = Cursors.WaitCursor
         ValrevexGbeTraffPassed1.valrevexGrpIndex = grpnum
         Select Case grpnum
            Case 36
               clrQueueCounts.valrevexDpName = "clrTdm1Counts"
            Case 37
               clrQueueCounts.valrevexDpName = "clrTdm2Counts"
            Case 38
               clrQueueCounts.valrevexDpName = "clrTdm3Counts"
            Case 39
               clrQueueCounts.valrevexDpName = "clrTdm4Counts"
         End Select
         ' The collection index counts past the MAC tabs. With TabTraffPass at index 3 and four
         ' MAC tabs, it is 3 + 4 - 1 = 6.
         tmp = MainTabControl.TabPages.IndexOf(TabTraffPass) + MacTabControl.TabCount - 1
         ResetCollection(tmp, False)

      Catch ex As Exception
         TransferError(ex, Name & ".flipGrp1")
      Finally
         Cursor = Cursors.Default
      End Try
   End Sub

   Private Sub TdmSel_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TdmSel1.MouseEnter, TdmSel2.MouseEnter, TdmSel3.MouseEnter, TdmSel4.MouseEnter
      Dim tmp As String
      ' Any sender other than the first three buttons falls through to the pipe #4 text.
      If sender Is TdmSel1 Then
         tmp = "Click to show egress frame counts for TDM pipe #1"
      ElseIf sender Is TdmSel2 Then
         tmp = "Click to show egress frame counts for TDM pipe #2"
      ElseIf sender Is TdmSel3 Then
         tmp = "Click to show egress frame counts for TDM pipe #3"
      Else
         tmp = "Click to show egress frame counts for TDM pipe #4"
      End If
      lblHelp.Text = tmp
   End Sub

   Private Sub TdmSel_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TdmSel1.MouseLeave, TdmSel2.MouseLeave, TdmSel3.MouseLeave, TdmSel4.MouseLeave
      lblHelp.Text = ""
   End Sub

   Private Sub FwVersion9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      If ShowVersionChange And CType(FwVersion9, Label).Text <> "" And CType(FwVersion9, Label).Text <> "-" Then
         FwVersion(CType(FwVersion9, Label).Text)
      End If
   End Sub

   ''' <summary>
   ''' Same code-to-highlight mapping as UpdatePassedView, but driven by grbTdmSelect.Tag and
   ''' applied to the lost-traffic display.
   ''' </summary>
   Private Sub UpdateLostView(ByVal Index As Integer)
      If Index = grbTdmSelect.Tag - 1 Then
         If alertTopology(Index) Is Nothing Then Exit Sub
         Dim lefthghl As Boolean
         Dim righthghl As Boolean
         Dim tmp As Integer = alertTopology(Index).ValueTag(alertTopology(Index).Value)
         lefthghl = tmp < 3 Or tmp = 4
         righthghl = tmp < 4
         'start doing the actual update to our view
         If ValrevexGbeTraffLost1.valrevexShowLeft <> lefthghl Then ValrevexGbeTraffLost1.valrevexShowLeft = lefthghl
         If ValrevexGbeTraffLost1.valrevexShowRight <> righthghl Then ValrevexGbeTraffLost1.valrevexShowRight = righthghl
      End If
   End Sub

   Private Sub Tdm1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdm1.CheckedChanged
      If Tdm1.Checked Then
         ' The lost-traffic buttons map pipes 1..4 to groups 40..43, and grbTdmSelect.Tag keeps
         ' the 1-based choice.
         flipGrp(40)
         grbTdmSelect.Tag = 1
      End If
   End Sub

   Private Sub Tdm2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdm2.CheckedChanged
      If Tdm2.Checked Then
         flipGrp(41)
         grbTdmSelect.Tag = 2
      End If
   End Sub

   Private Sub Tdm3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdm3.CheckedChanged
      If Tdm3.Checked Then
         flipGrp(42)
         grbTdmSelect.Tag = 3
      End If
   End Sub

   Private Sub Tdm4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tdm4.CheckedChanged
      If Tdm4.Checked Then
         flipGrp(43)
         grbTdmSelect.Tag = 4
      End If
   End Sub

   ''' <summary>
   ''' Mirrors flipGrp1 for the lost-traffic display. It uses clrQueueCounts1 with the same pipe
   ''' data point names, and offsets from TabTraffLost's index by MacTabControl.TabCount - 1.
   ''' </summary>
   Private Sub flipGrp(ByVal grpnum As Integer)
      Dim tmp As Integer
      Try
         Cursor = Cursors.WaitCursor
         ValrevexGbeTraffLost1.valrevexGrpIndex = grpnum
         Select Case grpnum
            Case 40
               clrQueueCounts1.valrevexDpName = "clrTdm1Counts"
            Case 41
               clrQueueCounts1.valrevexDpName = "clrTdm2Counts"
            Case 42
               clrQueueCounts1.valrevexDpName = "clrTdm3Counts"
            Case 43
               clrQueueCounts1.valrevexDpName = "clrTdm4Counts"
         End Select
         tmp = MainTabControl.TabPages.IndexOf(TabTraffLost) + MacTabControl.TabCount - 1
         ResetCollection(tmp, False)
      Catch ex As Exception
         TransferError(ex, Name & ".flipGrp")
      Finally
         Cursor = Cursors.Default
      End Try
   End Sub

   Private Sub Tdm_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tdm1.MouseEnter, Tdm2.MouseEnter, Tdm3.MouseEnter, Tdm4.MouseEnter
      Dim tmp As String
      ' Help text for the lost-traffic buttons; any unmatched sender gets the pipe #4 text.
      If sender Is Tdm1 Then
         tmp = "Click to show discarded frame counts for TDM pipe #1"
      ElseIf sender Is Tdm2 Then
         tmp = "Click to show discarded frame counts for TDM pipe #2"
      ElseIf sender Is Tdm3 Then
         tmp = "Click to show discarded frame counts for TDM pipe #3"
      Else
         tmp = "Click to show discarded frame counts for TDM pipe #4"
      End If
      lblHelp.Text = tmp
   End Sub

   Private Sub TdmSela_Leave(ByVal sender As Object, ByVal e As System.EventArgs)
      lblHelp.Text = ""
   End Sub

   Private Sub FwVersion10_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      If ShowVersionChange And CType(FwVersion10, Label).Text <> "" And CType(FwVersion10, Label).Text <> "-" Then
         FwVersion(CType(FwVersion10, Label).Text)
      End If
   End Sub

   Private Sub UpdateAdvancedView(ByVal sender As valrevexAlert)

   End Sub

   Private Sub FwVersion11_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
      If ShowVersionChange And CType(FwVersion11, Label).Text <> "" And CType(FwVersion11, Label).Text <> "-" Then
         FwVersion(CType(FwVersion11, Label).Text)
      End If
   End Sub

   Private Sub ShowSonet()


   End Sub

   Private Sub ShowSdh()


   End Sub

   Private Sub lblUnitName_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
      Try
         ' Shows the message only for a right-click with Shift held. ModifierKeys is read
         ' late-bound from the sender, and any exception is swallowed.
         If e.Button = Windows.Forms.MouseButtons.Right And (sender.ModifierKeys And Keys.Shift) = Keys.Shift Then
            MessageBox.Show("This control was provided by R.K.", lblUnitName.Text)
         End If
      Catch
      End Try
   End Sub
End Class
