' Shows alarm status and VT assignments for three E1 channels lettered S, R and Q, and keeps the
' slot option controls in step with the chosen slots. When a Vvt label changes, VVt_TextChanged
' finds the E1 whose slot text holds that label's number and ShowVts rebuilds its VT pair text.
' ShowStatus reads a pair of Vts texts for a slot pair and colours that E1's status label by alarm
' priority. Hover handlers write explanations into lblHelp, and a shared leave handler clears it.
' Slot selection changes disable related fields, enable the Jvt controls whose digits are in use,
' move a check off any disabled Jvt, and then show only the checked, enabled data panels.
Imports ValrevexControls

Partial Public Class JifE1
    Inherits UnitBaseControl

    ''' <summary>
    ''' E1 picks the target label (1 = StatusS, 2 = StatusR, 3 = StatusQ), and any other value
    ''' writes nothing. mySlot must match one of the case strings exactly, including the leading
    ''' spaces. An unmatched string leaves both texts empty, and empty text holds no alarm keyword,
    ''' so it is treated as "OK" in the scan below.
    ''' </summary>
    Private Sub ShowStatus(ByVal E1 As Integer, ByVal mySlot As String)
        Try
            Dim bc As Color
            Dim fc As Color
            Dim status As String
            Dim vtsText1 As String = ""
            Dim vtsText2 As String = ""
            Dim ss As String = mySlot
            ' Each slot pair " n, n+1" selects Vts label n and Vts label n+1. " -, -" selects
            ' neither and marks the channel as unassigned.
            Select Case ss
                Case " -, -"
                    vtsText1 = "-"
                    vtsText2 = "-"
                Case " 1, 2"
                    vtsText1 = Vts1.Text
                    vtsText2 = Vts2.Text
                Case " 2, 3"
                    vtsText1 = Vts2.Text
                    vtsText2 = Vts3.Text
                Case " 3, 4"
                    vtsText1 = Vts3.Text
                    vtsText2 = Vts4.Text
                Case " 4, 5"
                    vtsText1 = Vts4.Text
                    vtsText2 = Vts5.Text
                Case " 5, 6"
                    vtsText1 = Vts5.Text
                    vtsText2 = Vts6.Text
                Case " 6, 7"
                    vtsText1 = Vts6.Text
                    vtsText2 = Vts7.Text
            End Select
            ' Alarm scan in priority order. Each level first sets its own status tentatively, then
            ' moves down a level only if neither text contains that level's keyword. The first
            ' keyword found therefore wins. Example: texts "BER" and "" have no "AIS" and no
            ' "ointer", so the scan stops at "Bad BER" with red on yellow. AIS, pointer, BER and
            ' V5 alarms all use red on yellow, RDI uses yellow on red, and no keyword at all gives
            ' lime "OK".
            bc = Color.Red
            fc = Color.Yellow
            status = "AIS"
            If (vtsText1.IndexOf("AIS") > -1 Or vtsText2.IndexOf("AIS") > -1) = False Then
                status = "Bad Pointer"
                ' Searching for "ointer" matches both "Pointer" and "pointer".
                If (vtsText1.IndexOf("ointer") > -1 Or vtsText2.IndexOf("ointer") > -1) = False Then
                    status = "Bad BER"
                    If (vtsText1.IndexOf("BER") > -1 Or vtsText2.IndexOf("BER") > -1) = False Then
                        status = "Bad V5 Label"
                        If (vtsText1.IndexOf("V5") > -1 Or vtsText2.IndexOf("V5") > -1) = False Then
                            status = "RDI"
                            bc = Color.Yellow
                            fc = Color.Red
                            If (vtsText1.IndexOf("RDI") > -1 Or vtsText2.IndexOf("RDI") > -1) = False Then
                                status = "OK"
                                bc = Color.Lime
                                fc = Color.Black
                            End If
                        End If
                    End If
                End If
            End If
            Select Case E1
                Case 1
                    ' Only the first text is tested for "-", and this result overrides whatever
                    ' the scan chose, with neutral system colours. The same rule repeats for each
                    ' E1.
                    If (vtsText1 = "-") Then
                        status = "-"
                        bc = System.Drawing.SystemColors.Control
                        fc = System.Drawing.Color.Black
                    End If
                    StatusS.Text = status
                    StatusS.BackColor = bc
                    StatusS.ForeColor = fc
                Case 2
                    If (vtsText1 = "-") Then
                        status = "-"
                        bc = System.Drawing.SystemColors.Control
                        fc = System.Drawing.Color.Black
                    End If
                    StatusR.Text = status
                    StatusR.BackColor = bc
                    StatusR.ForeColor = fc
                Case 3
                    If (vtsText1 = "-") Then
                        status = "-"
                        bc = System.Drawing.SystemColors.Control
                        fc = System.Drawing.Color.Black
                    End If
                    StatusQ.Text = status
                    StatusQ.BackColor = bc
                    StatusQ.ForeColor = fc
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One handler serves all seven Vvt labels. A label's number is its valrevexDpArrayIndex plus
    ''' one, and that digit is searched as a substring of each slot text. Slots are checked in the
    ''' order S, R, Q, and only the first match is refreshed. Example: the label with index 2 gives
    ''' "3", and a SlotS of " 2, 3" contains "3", so ShowVts(1, SlotS.Text) runs.
    ''' </summary>
    Private Sub VVt_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vvt1.TextChanged, Vvt2.TextChanged, Vvt3.TextChanged, Vvt4.TextChanged, Vvt5.TextChanged, Vvt6.TextChanged, Vvt7.TextChanged
        Try
            ' A sender that is not a valrevexLabel makes CType throw, and the empty Catch swallows
            ' the error.
            Dim L As ValrevexControls.valrevexLabel = CType(sender, ValrevexControls.valrevexLabel)
            ' Empty text is ignored, so clearing a label never rewrites the VT pair.
            If L.Text = "" Then Exit Sub
            Dim Index As String = (L.valrevexDpArrayIndex + 1).ToString
            If SlotS.Text.IndexOf(Index) > -1 Then
                ShowVts(1, SlotS.Text)
            ElseIf SlotR.Text.IndexOf(Index) > -1 Then
                ShowVts(2, SlotR.Text)
            ElseIf SlotQ.Text.IndexOf(Index) > -1 Then
                ShowVts(3, SlotQ.Text)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Derives the pair start v1 from the first digit 1 to 6 found in mySlots, searched in that
    ''' order, with v2 = v1 + 1. Example: " 3, 4" has no "1" or "2" but has "3", so the pair is Vvt3
    ''' and Vvt4. A string with none of those digits, such as " -, -", gives -1 and the text "-, -".
    ''' </summary>
    Private Sub ShowVts(ByVal e1 As Integer, ByVal mySlots As String)
        Try
            Dim v1 As Integer
            Dim v2 As Integer
            If mySlots.IndexOf("1") > -1 Then
                v1 = 1
                v2 = 2
            ElseIf mySlots.IndexOf("2") > -1 Then
                v1 = 2
                v2 = 3
            ElseIf mySlots.IndexOf("3") > -1 Then
                v1 = 3
                v2 = 4
            ElseIf mySlots.IndexOf("4") > -1 Then
                v1 = 4
                v2 = 5
            ElseIf mySlots.IndexOf("5") > -1 Then
                v1 = 5
                v2 = 6
            ElseIf mySlots.IndexOf("6") > -1 Then
                v1 = 6
                v2 = 7
            Else
                v1 = -1
                v2 = -1
            End If
            Dim st1 As String = ""
            Dim st2 As String = ""

            Select Case v1
                Case -1
                    st1 = "-"
                    st2 = "-"
                Case 1
                    st1 = Vvt1.Text
                    st2 = Vvt2.Text
                Case 2
                    st1 = Vvt2.Text
                    st2 = Vvt3.Text
                Case 3
                    st1 = Vvt3.Text
                    st2 = Vvt4.Text
                Case 4
                    st1 = Vvt4.Text
                    st2 = Vvt5.Text
                Case 5
                    st1 = Vvt5.Text
                    st2 = Vvt6.Text
                Case 6
                    st1 = Vvt6.Text
                    st2 = Vvt7.Text
            End Select
            ' Writes "first, second" into VtsS, VtsR or VtsQ according to e1. Any other e1 writes
            ' nothing.
            Select Case e1
                Case 1
                    VtsS.Text = st1 & ", " & st2
                Case 2
                    VtsR.Text = st1 & ", " & st2
                Case 3
                    VtsQ.Text = st1 & ", " & st2
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Each Status label passes its own current text and its letter, so the help text always
    ''' describes what is displayed now.
    ''' </summary>
    Private Sub StatusS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusS.MouseEnter
        Try
            ShowStat(StatusS.Text, "S")
        Catch
        End Try
    End Sub
    Private Sub StatusR_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusR.MouseEnter
        Try
            ShowStat(StatusR.Text, "R")
        Catch
        End Try
    End Sub
    Private Sub StatusQ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusQ.MouseEnter
        Try
            ShowStat(StatusQ.Text, "Q")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Maps a status string from the ShowStatus scan to a sentence that names the E1 letter jvt.
    ''' Any unlisted text, including "-", produces the "Unknown status" message.
    ''' </summary>
    Private Sub ShowStat(ByVal msg As String, ByVal jvt As String)
        Try
            Select Case msg
                Case "Clock Fail"
                    lblHelp.Text = "JIF/TIFport clock is bad"
                Case "AIS"
                    lblHelp.Text = "One or both VTs carrying E1-" & jvt & " is receiving AIS"
                Case "Bad BER"
                    lblHelp.Text = "BIP-2 error rate on one or both VTs carrying E1-" & jvt & " has exceededcCV-BER threshold"
                Case "Bad Pointer"
                    lblHelp.Text = "One or both VTs carrying E1-" & jvt & " has a bad pointer value"
                Case "Bad V5 Label"
                    lblHelp.Text = "One or both VTs carrying E1-" & jvt & " has a bad V5 byte label value"
                Case "RDI"
                    lblHelp.Text = "One or both VTs carrying E1-" & jvt & " is receiving Remote Defect Indication (Yellow) from the far end"
                Case "OK"
                    lblHelp.Text = "E1-" & jvt & " is normal and OK"
                Case Else
                    lblHelp.Text = "Unknown status for E1-" & jvt
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The hovered VT label shows its pair text as built by ShowVts, for example "E1-S is carried
    ''' on VT#s : 3, 4".
    ''' </summary>
    Private Sub VtsS_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtsS.MouseEnter
        Try
            lblHelp.Text = "E1-S is carried on VT#s : " & VtsS.Text
        Catch
        End Try
    End Sub
    Private Sub VtsR_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtsR.MouseEnter
        Try
            lblHelp.Text = "E1-R is carried on VT#s : " & VtsR.Text
        Catch
        End Try
    End Sub
    Private Sub VtsQ_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles VtsQ.MouseEnter
        Try
            lblHelp.Text = "E1-Q is carried on VT#s : " & VtsQ.Text
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' A single leave handler for all six hover labels clears the help text whenever the pointer
    ''' leaves any of them.
    ''' </summary>
    Private Sub StatusS_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles StatusS.MouseLeave, StatusR.MouseLeave, StatusQ.MouseLeave, VtsS.MouseLeave, VtsR.MouseLeave, VtsQ.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub


    ''' <summary>
    ''' b is true only when the S slot selection is exactly " -, -". It is copied to
    ''' valrevexDisableText on the nine S-channel fields, and any real slot pair sets it back to
    ''' false. The R and Q handlers below follow the same pattern for their own fields.
    ''' </summary>
    Private Sub jss_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jss.SelectedValueChanged
        Dim b As Boolean = jss.Text = " -, -"
        OpModeS.valrevexDisableText = b
        LineCodeS.valrevexDisableText = b
        E1ForceS.valrevexDisableText = b
        E1AlmEnableS.valrevexDisableText = b
        E1StatusS.valrevexDisableText = b
        BpvS.valrevexDisableText = b
        clrBpvS.valrevexDisableText = b
        FofsS.valrevexDisableText = b
        FarFofsS.valrevexDisableText = b
    End Sub
    Private Sub jsr_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jsr.SelectedValueChanged
        Dim b As Boolean = jsr.Text = " -, -"
        OpModeR.valrevexDisableText = b
        LineCodeR.valrevexDisableText = b
        E1ForceR.valrevexDisableText = b
        E1AlmEnableR.valrevexDisableText = b
        E1StatusR.valrevexDisableText = b
        BpvR.valrevexDisableText = b
        clrBpvR.valrevexDisableText = b
        FofsR.valrevexDisableText = b
        FarFofsR.valrevexDisableText = b
    End Sub
    Private Sub jsq_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jsq.SelectedValueChanged
        Dim b As Boolean = jsq.Text = " -, -"
        OpModeQ.valrevexDisableText = b
        LineCodeQ.valrevexDisableText = b
        E1ForceQ.valrevexDisableText = b
        E1AlmEnableQ.valrevexDisableText = b
        E1StatusQ.valrevexDisableText = b
        BpvQ.valrevexDisableText = b
        ClrBpvQ.valrevexDisableText = b
        FofsQ.valrevexDisableText = b
        FarFofsQ.valrevexDisableText = b
    End Sub

    ''' <summary>
    ''' Requires all three slot texts to be non-empty before changing anything. Each Jvt control is
    ''' enabled when its digit appears anywhere in the joined texts. Example: " 1, 2", " 3, 4" and "
    ''' -, -" enable Jvt1 to Jvt4 and disable Jvt5 to Jvt7.
    ''' </summary>
    Private Sub jvslots_Changed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles jvs.SelectedValueChanged, jvr.SelectedValueChanged
        Try
            If jvs.Text = "" Then Exit Sub
            If jvr.Text = "" Then Exit Sub
            If jvq.Text = "" Then Exit Sub

            Dim S As String = jvs.Text & jvr.Text & jvq.Text
            Jvt1.Enabled = S.IndexOf("1") > -1
            Jvt2.Enabled = S.IndexOf("2") > -1
            Jvt3.Enabled = S.IndexOf("3") > -1
            Jvt4.Enabled = S.IndexOf("4") > -1
            Jvt5.Enabled = S.IndexOf("5") > -1
            Jvt6.Enabled = S.IndexOf("6") > -1
            Jvt7.Enabled = S.IndexOf("7") > -1
            ' Must run after the Enabled flags are set, because it reads them to move a check off
            ' a now-disabled control.
            adjSelections()

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The first HideAllSlots call refreshes the panels and exits when no Jvt is enabled. Past that
    ''' point at least one other Jvt is enabled, so the search below always finds a target.
    ''' </summary>
    Private Sub adjSelections()
        If HideAllSlots() Then Exit Sub
        ' Handlers are detached so that setting Checked from code does not run Jvt_CheckedChanged.
        ' They are attached again once the adjustment is done.
        RemoveHandler Jvt1.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt2.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt3.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt4.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt5.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt6.CheckedChanged, AddressOf Jvt_CheckedChanged
        RemoveHandler Jvt7.CheckedChanged, AddressOf Jvt_CheckedChanged
        ' Only the first control, in order 1 to 7, that is disabled yet checked is handled. Its
        ' replacement is the next enabled control after it, wrapping from 7 back to 1. Example:
        ' with Jvt2 checked, Jvt2 and Jvt3 disabled and Jvt4 enabled, Jvt4 becomes checked.
        If Jvt1.Enabled = False And Jvt1.Checked Then
            If Jvt2.Enabled Then
                Jvt2.Checked = True
            ElseIf Jvt3.Enabled Then
                Jvt3.Checked = True
            ElseIf Jvt4.Enabled Then
                Jvt4.Checked = True
            ElseIf Jvt5.Enabled Then
                Jvt5.Checked = True
            ElseIf Jvt6.Enabled Then
                Jvt6.Checked = True
            ElseIf Jvt7.Enabled Then
                Jvt7.Checked = True
            End If
        ElseIf Jvt2.Enabled = False And Jvt2.Checked Then
            If Jvt3.Enabled Then
                Jvt3.Checked = True
            ElseIf Jvt4.Enabled Then
                Jvt4.Checked = True
            ElseIf Jvt5.Enabled Then
                Jvt5.Checked = True
            ElseIf Jvt6.Enabled Then
                Jvt6.Checked = True
            ElseIf Jvt7.Enabled Then
                Jvt7.Checked = True
            ElseIf Jvt1.Enabled Then
                Jvt1.Checked = True
            End If
        ElseIf Jvt3.Enabled = False And Jvt3.Checked Then
            If Jvt4.Enabled Then
                Jvt4.Checked = True
            ElseIf Jvt5.Enabled Then
                Jvt5.Checked = True
            ElseIf Jvt6.Enabled Then
                Jvt6.Checked = True
            ElseIf Jvt7.Enabled Then
                Jvt7.Checked = True
            ElseIf Jvt1.Enabled Then
                Jvt1.Checked = True
            ElseIf Jvt2.Enabled Then
                Jvt2.Checked = True
            End If
        ElseIf Jvt4.Enabled = False And Jvt4.Checked Then
            If Jvt5.Enabled Then
                Jvt5.Checked = True
            ElseIf Jvt6.Enabled Then
                Jvt6.Checked = True
            ElseIf Jvt7.Enabled Then
                Jvt7.Checked = True
            ElseIf Jvt1.Enabled Then
                Jvt1.Checked = True
            ElseIf Jvt2.Enabled Then
                Jvt2.Checked = True
            ElseIf Jvt3.Enabled Then
                Jvt3.Checked = True
            End If
        ElseIf Jvt5.Enabled = False And Jvt5.Checked Then
            If Jvt6.Enabled Then
                Jvt6.Checked = True
            ElseIf Jvt7.Enabled Then
                Jvt7.Checked = True
            ElseIf Jvt1.Enabled Then
                Jvt1.Checked = True
            ElseIf Jvt2.Enabled Then
                Jvt2.Checked = True
            ElseIf Jvt3.Enabled Then
                Jvt3.Checked = True
            ElseIf Jvt4.Enabled Then
                Jvt4.Checked = True
            End If
        ElseIf Jvt6.Enabled = False And Jvt6.Checked Then
            If Jvt7.Enabled Then
                Jvt7.Checked = True
            ElseIf Jvt1.Enabled Then
                Jvt1.Checked = True
            ElseIf Jvt2.Enabled Then
                Jvt2.Checked = True
            ElseIf Jvt3.Enabled Then
                Jvt3.Checked = True
            ElseIf Jvt4.Enabled Then
                Jvt4.Checked = True
            ElseIf Jvt5.Enabled Then
                Jvt5.Checked = True
            End If
        ElseIf Jvt7.Enabled = False And Jvt7.Checked Then
            If Jvt1.Enabled Then
                Jvt1.Checked = True
            ElseIf Jvt2.Enabled Then
                Jvt2.Checked = True
            ElseIf Jvt3.Enabled Then
                Jvt3.Checked = True
            ElseIf Jvt4.Enabled Then
                Jvt4.Checked = True
            ElseIf Jvt5.Enabled Then
                Jvt5.Checked = True
            ElseIf Jvt6.Enabled Then
                Jvt6.Checked = True
            End If
        End If
        AddHandler Jvt1.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt2.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt3.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt4.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt5.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt6.CheckedChanged, AddressOf Jvt_CheckedChanged
        AddHandler Jvt7.CheckedChanged, AddressOf Jvt_CheckedChanged
        ' Runs again so the data panels reflect the check that may have just moved.
        HideAllSlots()
    End Sub

    ''' <summary>
    ''' A data panel is visible only when its Jvt control is both enabled and checked. The legend
    ''' shows when any Jvt is enabled, and otherwise the "no assigned" label shows. The return value
    ''' is true exactly when no Jvt is enabled.
    ''' </summary>
    Private Function HideAllSlots() As Boolean
        jvtData1.Visible = Jvt1.Enabled And Jvt1.Checked
        JvtData2.Visible = Jvt2.Enabled And Jvt2.Checked
        JvtData3.Visible = Jvt3.Enabled And Jvt3.Checked
        JvtData4.Visible = Jvt4.Enabled And Jvt4.Checked
        JvtData5.Visible = Jvt5.Enabled And Jvt5.Checked
        JvtData6.Visible = Jvt6.Enabled And Jvt6.Checked
        JvtData7.Visible = Jvt7.Enabled And Jvt7.Checked
        If Jvt1.Enabled Or Jvt2.Enabled Or Jvt3.Enabled _
                Or Jvt4.Enabled Or Jvt5.Enabled Or Jvt6.Enabled _
                Or Jvt7.Enabled Then
            pnlLegend.Visible = True
            lblNoAssigned.Visible = False
        Else
            pnlLegend.Visible = False
            lblNoAssigned.Visible = True
        End If
        Return lblNoAssigned.Visible
    End Function

End Class
