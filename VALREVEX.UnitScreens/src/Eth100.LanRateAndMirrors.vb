' Drives the per-port rate labels, hover help and monitor/mirror controls of the Eth100 screen,
' for ports numbered 0 to 8. Alert notifications go through OnPortSelectChanged for one port, and
' UpdateLanRates covers every port. Both end in UpdateLanRate, which reads the port-select,
' current-port, Pdlbrd, mode and SFP-status alerts to choose each label's text and colours.
' ShowLanRateHelp repeats the same port classification to build the hover text shown in lblHelp,
' and the MouseLeave handlers clear it. The monitor and mirror handlers and ClearMirrors keep each
' IncludeIn box in step with monitor mode, mirror target and port assignment.
Imports VALREVEX.Defs
Imports VALREVEX.valrevexObjects
Imports VALREVEX.valrevexControls
Imports VALREVEX.valrevexSupport

Partial Public Class Eth100
    Inherits UnitBaseControl

    ''' <summary>
    ''' Hover help for LanMode4 to LanMode8 is passed to ShowLanModeHelp with the port's Assigned
    ''' box and index. The empty Catch swallows any exception, so a failure in help never reaches
    ''' the mouse event.
    ''' </summary>
    Private Sub LanMode4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ShowLanModeHelp(Assigned4, 4)
        Catch
        End Try
    End Sub

    Private Sub LanMode5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ShowLanModeHelp(Assigned5, 5)
        Catch
        End Try
    End Sub

    Private Sub LanMode6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ShowLanModeHelp(Assigned6, 6)
        Catch
        End Try
    End Sub

    Private Sub LanMode7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ShowLanModeHelp(Assigned7, 7)
        Catch
        End Try
    End Sub

    Private Sub LanMode8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ShowLanModeHelp(Assigned8, 8)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One handler for all nine LanMode boxes. Leaving any of them blanks the help label, so the
    ''' help text lasts only while the pointer is over a control.
    ''' </summary>
    Private Sub LanMode_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanMode8.MouseLeave, LanMode7.MouseLeave, LanMode6.MouseLeave, LanMode5.MouseLeave, LanMode4.MouseLeave, LanMode3.MouseLeave, LanMode2.MouseLeave, LanMode1.MouseLeave, LanMode0.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Index is the port number, 0 to 8. Which display gets refreshed depends on the tab
    ''' MainTabControl is showing.
    ''' </summary>
    Public Sub OnPortSelectChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        'Called whenever a control needs updating
        'based on this alert's value
        'This one is for PortSelect alerts
        Try
            ' With no Unit there are no alerts to read, so nothing is refreshed.
            If Unit Is Nothing Then Return

            ' Only the visible tab's display is refreshed here. UpdateLanRates redraws all nine
            ' rate labels in one pass.
            Select Case Me.MainTabControl.SelectedIndex
                Case 3
                    'The only display that changes when this is updated is
                    'the LanRate labels
                    Select Case Index
                        ' Each case passes the port's label and a disabled flag. A port counts as
                        ' disabled when its Assigned box is greyed (valrevexDisableText) or
                        ' unchecked. An Index outside 0 to 8 matches no case and changes nothing.
                        Case 0
                            UpdateLanRate(LanRate0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, Index)
                        Case 1
                            UpdateLanRate(LanRate1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, Index)
                        Case 2
                            UpdateLanRate(LanRate2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, Index)
                        Case 3
                            UpdateLanRate(LanRate3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, Index)
                        Case 4
                            UpdateLanRate(LanRate4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, Index)
                        Case 5
                            UpdateLanRate(LanRate5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, Index)
                        Case 6
                            UpdateLanRate(LanRate6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, Index)
                        Case 7
                            UpdateLanRate(LanRate7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, Index)
                        Case 8
                            UpdateLanRate(LanRate8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, Index)
                    End Select
                ' On the statistics tab, the stats display is reconfigured only when this port's
                ' radio button is the checked one. A change on any other port leaves the current
                ' display alone.
                Case PortTabNumbers.PortStats
                    If PortStatRadioButtons(Index).Checked Then
                        ConfigStatsDisplay(Index)
                    End If
                Case PortTabNumbers.PortDetails
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".OnPortSelectChanged")
        End Try

    End Sub

    ''' <summary>
    ''' Applies the same disabled rule as OnPortSelectChanged to ports 0 to 8 in order. All nine
    ''' calls share one Try, so an exception stops the remaining ports and is reported through
    ''' TransferError.
    ''' </summary>
    Private Sub UpdateLanRates()
        'Updates LAN rate display based on Port selects
        'and port state
        Try
            UpdateLanRate(LanRate0, Assigned0.valrevexDisableText Or Not Assigned0.Checked, 0)
            UpdateLanRate(LanRate1, Assigned1.valrevexDisableText Or Not Assigned1.Checked, 1)
            UpdateLanRate(LanRate2, Assigned2.valrevexDisableText Or Not Assigned2.Checked, 2)
            UpdateLanRate(LanRate3, Assigned3.valrevexDisableText Or Not Assigned3.Checked, 3)
            UpdateLanRate(LanRate4, Assigned4.valrevexDisableText Or Not Assigned4.Checked, 4)
            UpdateLanRate(LanRate5, Assigned5.valrevexDisableText Or Not Assigned5.Checked, 5)
            UpdateLanRate(LanRate6, Assigned6.valrevexDisableText Or Not Assigned6.Checked, 6)
            UpdateLanRate(LanRate7, Assigned7.valrevexDisableText Or Not Assigned7.Checked, 7)
            UpdateLanRate(LanRate8, Assigned8.valrevexDisableText Or Not Assigned8.Checked, 8)



        Catch ex As Exception
            TransferError(ex, Name & ".UpdateLanRates")
        End Try

    End Sub

    ''' <summary>
    ''' Sets the text and colours of one rate label. A disabled port shows '-' in default colours.
    ''' Port 0 always uses the port-select and current-port alerts. Ports 1 to 8 are first classed
    ''' by the Pdlbrd and mode alerts, and only the SFP-LAN and CAN-only classes show a value.
    ''' </summary>
    Private Sub UpdateLanRate(ByVal LanRate As Label, ByVal Disabled As Boolean, ByVal pIndex As Integer)
        'Updates a lanrate display based on port select and per-port state
        Dim PortSelectTagValue As Integer
        Dim SfpTypeCanOnly As Boolean
        Dim SfpTypeSfpLan As Boolean
        Dim IsLan As Boolean
        Dim ModeTagValue As Integer

        Try
            ' A label that is not Enabled keeps whatever text and colours it already had.
            If LanRate.Enabled Then
                If Disabled Then
                    LanRate.Text = "-"
                    LanRate.BackColor = SystemColors.Control
                    LanRate.ForeColor = Color.Black
                ElseIf pIndex = 0 Then
                    ' Port 0 shows '-' unless both its port-select and current-port alerts exist.
                    ' A port-select tag of 1 to 4 adds the prefix 'A '; any other tag adds two
                    ' spaces of the same width. For example, tag 2 with current-port value 100
                    ' gives 'A 100', and tag 0 gives '  100'.
                    If Not alertsPortSelect Is Nothing AndAlso Not alertsPortSelect(pIndex) Is Nothing AndAlso _
                   Not alertsCurrentPort Is Nothing AndAlso Not alertsCurrentPort(pIndex) Is Nothing Then
                        PortSelectTagValue = CInt(alertsPortSelect(pIndex).ValueTag(alertsPortSelect(pIndex).Value))
                        If PortSelectTagValue > 0 And PortSelectTagValue < 5 Then
                            LanRate.Text = "A " + Convert.ToString(alertsCurrentPort(pIndex).Value)
                        Else
                            LanRate.Text = "  " + Convert.ToString(alertsCurrentPort(pIndex).Value)
                        End If
                    Else
                        LanRate.Text = "-"
                    End If
                    ' Port 0 always gets default colours, whatever its value.
                    LanRate.BackColor = SystemColors.Control
                    LanRate.ForeColor = Color.Black
                Else
                    'Get SFP type from PdlBrd
                    IsLan = False
                    ' Ports 1 to 8 need a Pdlbrd tag of 3. With any other tag, or with no Pdlbrd
                    ' alert, IsLan stays False and the label falls through to '-'.
                    If Not alertPdlbrd Is Nothing Then
                        IsLan = (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3)
                    End If
                    If IsLan Then
                        'Get ModeTagValue
                        ModeTagValue = 0
                        ' Ports 1 to 4 take their mode from alertModA and ports 5 to 8 from
                        ' alertModB. A missing alert leaves the mode at 0, which matches neither
                        ' class.
                        If pIndex < 5 Then
                            If Not alertModA Is Nothing Then
                                ModeTagValue = alertModA.ValueTag(alertModA.Value)
                            End If
                        Else
                            If Not alertModB Is Nothing Then
                                ModeTagValue = alertModB.ValueTag(alertModB.Value)
                            End If
                        End If
                        'for both LAN and SFP ports
                        SfpTypeCanOnly = (ModeTagValue = 6) Or (ModeTagValue = 9) _
                            Or (ModeTagValue = 7) And (pIndex < 3 Or pIndex = 5 Or pIndex = 6)
                        ' VB's And binds tighter than Or. So CAN-only means mode 6 or 9, or mode 7
                        ' on ports 1, 2, 5 or 6. SFP-LAN means mode 4 or 8, or mode 7 on ports 3,
                        ' 4, 7 or 8. Mode 7 therefore splits the ports between the two classes,
                        ' and any other mode, such as 5, gives neither.
                        SfpTypeSfpLan = (ModeTagValue = 4) Or (ModeTagValue = 8) _
                            Or (ModeTagValue = 7) And (pIndex = 3 Or pIndex = 4 Or pIndex > 6)

                        ' When neither class applies, no branch below runs and the label keeps its
                        ' previous text and colours.
                        If SfpTypeSfpLan Then
                            ' From here on, ModeTagValue holds the port's port-select tag instead
                            ' of the mode.
                            ModeTagValue = 0
                            If Not alertsPortSelect Is Nothing AndAlso Not alertsPortSelect(pIndex) Is Nothing AndAlso _
                                Not alertsCurrentPort Is Nothing AndAlso Not alertsCurrentPort(pIndex) Is Nothing Then
                                ModeTagValue = alertsPortSelect(pIndex).ValueTag(alertsPortSelect(pIndex).Value)
                                ' Unlike port 0, the 'A ' prefix here needs a port-select tag of 2
                                ' to 4 and a current-port tag above 0. For example, a port-select
                                ' tag of 1 shows two spaces even when the current-port tag is
                                ' positive. VB's And evaluates all three tests, and both alerts
                                ' were checked for Nothing above.
                                If ModeTagValue > 1 And ModeTagValue < 5 And alertsCurrentPort(pIndex).ValueTag(alertsCurrentPort(pIndex).Value) > 0 Then
                                    LanRate.Text = "A " + Convert.ToString(alertsCurrentPort(pIndex).Value)
                                Else
                                    LanRate.Text = "  " + Convert.ToString(alertsCurrentPort(pIndex).Value)
                                End If
                            Else
                                LanRate.Text = "-"
                            End If
                            LanRate.BackColor = SystemColors.Control
                            LanRate.ForeColor = Color.Black
                        ElseIf SfpTypeCanOnly Then
                            ' A CAN-only port shows the raw value of its SfpStatus3 alert, or '-'
                            ' when that alert is absent.
                            If Not alertsSfpStatus3 Is Nothing AndAlso Not alertsSfpStatus3(pIndex) Is Nothing Then
                                LanRate.Text = Convert.ToString(alertsSfpStatus3(pIndex).Value)
                            Else
                                LanRate.Text = "-"
                            End If
                            ' The colours come from the same port's receive-status alert. Its
                            ' value picks the back colour, and the fore colour is then chosen from
                            ' that back colour's name.
                            LanRate.BackColor = alertsRcvStatus(pIndex).GetStatusBackColor(alertsRcvStatus(pIndex).Value)
                            LanRate.ForeColor = alertsRcvStatus(pIndex).GetStatusForeColor(LanRate.BackColor.Name)
                        End If
                    Else
                        ' Without a Pdlbrd tag of 3 the port has no rate to show.
                        LanRate.Text = "-"
                        LanRate.BackColor = SystemColors.Control
                        LanRate.ForeColor = Color.Black

                    End If
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateLanRate")
        End Try

    End Sub

    ''' <summary>
    ''' Hover help for port 0's rate label, built by ShowLanRateHelp.
    ''' </summary>
    Private Sub LanRate0_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanRate0.MouseEnter
        'Shows help for LanRate0
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned0, 0)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Builds a rate label's hover text by repeating UpdateLanRate's port classification. An
    ''' unchecked port gives 'Disabled', and an unclassified port gives an empty string. Only
    ''' Checked is consulted, not valrevexDisableText. If any alert it reads is absent, the
    ''' exception goes to TransferError and the text returned is whatever rtn held at that point.
    ''' </summary>
    Private Function ShowLanRateHelp(ByVal Assigned As valrevexCheckBox, ByVal pIndex As Integer) As String
        'Shows help for LanRate
        Dim rtn As String

        ' Starting empty means an unclassified port, or one whose lookup fails, shows a blank help
        ' label.
        rtn = ""
        Try
            If pIndex = 0 Then
                'For LAN ports there's nothing as simple as the checked value as to whether
                'it's a CAN port, There's the alternative that it's a SFP-LAN port
                'that has been configured as a CAN port
                If Assigned.Checked Then
                    ' Port 0's help joins the port-select and current-port help texts with a
                    ' comma. These are the same two alerts its rate label is built from.
                    rtn = alertsPortSelect(pIndex).GetHelp() + ", " + alertsCurrentPort(pIndex).GetHelp()
                Else
                    rtn = "Disabled"
                End If
            Else
                If Assigned.Checked Then
                    'Get SFP type from PdlBrd
                    Dim IsLan As Boolean = (alertPdlbrd.ValueTag(alertPdlbrd.Value) = 3)
                    If IsLan Then
                        Dim SfpTypeCanOnly As Boolean, SfpTypeSfpLan As Boolean
                        Dim ModeTagValue As Integer = 0
                        ' Same split as the label: ports 1 to 4 use alertModA, and ports 5 to 8
                        ' use alertModB.
                        If pIndex < 5 Then
                            ModeTagValue = alertModA.ValueTag(alertModA.Value)
                        Else
                            ModeTagValue = alertModB.ValueTag(alertModB.Value)
                        End If
                        'for both LAN and SFP ports
                        SfpTypeCanOnly = (ModeTagValue = 6) Or (ModeTagValue = 9) _
                            Or (ModeTagValue = 7) And (pIndex < 3 Or pIndex = 5 Or pIndex = 6)
                        ' Same precedence as in UpdateLanRate: And is applied before Or, so mode 7
                        ' counts only for the ports listed with it.
                        SfpTypeSfpLan = (ModeTagValue = 4) Or (ModeTagValue = 8) _
                            Or (ModeTagValue = 7) And (pIndex = 3 Or pIndex = 4 Or pIndex > 6)

                        ' Each class takes its help from the alerts that set its label's text:
                        ' port-select and current-port for SFP-LAN, and SfpStatus3 for CAN-only.
                        If SfpTypeSfpLan Then
                            rtn = alertsPortSelect(pIndex).GetHelp() + ", " + alertsCurrentPort(pIndex).GetHelp()
                        ElseIf SfpTypeCanOnly Then
                            rtn = alertsSfpStatus3(pIndex).GetHelp()
                        End If
                    End If
                Else
                    rtn = "Disabled"
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".ShowLanRateHelp")
        End Try

        ' The return sits outside the Try, so the caller gets a string even after an error.
        Return rtn
    End Function

    ''' <summary>
    ''' LanRate1 to LanRate8 each pass their own Assigned box and index to ShowLanRateHelp, in the
    ''' same way as LanRate0.
    ''' </summary>
    Private Sub LanRate1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate1
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned1, 1)

        Catch
        End Try
    End Sub

    Private Sub LanRate2_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate2
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned2, 2)

        Catch
        End Try
    End Sub

    Private Sub LanRate3_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate3
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned3, 3)

        Catch
        End Try
    End Sub

    Private Sub LanRate4_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate4
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned4, 4)

        Catch
        End Try
    End Sub

    Private Sub LanRate5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate5
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned5, 5)

        Catch
        End Try
    End Sub

    Private Sub LanRate6_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate6
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned6, 6)

        Catch
        End Try
    End Sub

    Private Sub LanRate7_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate7
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned7, 7)

        Catch
        End Try
    End Sub


    Private Sub LanRate8_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        'Shows help for LanRate8
        Try
            lblHelp.Text = ShowLanRateHelp(Assigned8, 8)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Shared MouseLeave for all nine rate labels. It clears the help text the MouseEnter handlers
    ''' set.
    ''' </summary>
    Private Sub LanRate_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles LanRate8.MouseLeave, LanRate7.MouseLeave, LanRate6.MouseLeave, LanRate5.MouseLeave, LanRate4.MouseLeave, LanRate3.MouseLeave, LanRate2.MouseLeave, LanRate1.MouseLeave, LanRate0.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Keeps ports 1 to 8 consistent when a monitor box changes; port 0 has no monitor box here.
    ''' While a port is monitoring, its MirrorTo box is greyed. Its IncludeIn box is greyed when
    ''' monitoring, when no mirror target is chosen ('-'), or when the port is unassigned or greyed.
    ''' Turning monitoring off also removes the port from every other port's mirror target.
    ''' </summary>
    Private Sub MonitorMode_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitorMode3.CheckedChanged, MonitorMode2.CheckedChanged, MonitorMode1.CheckedChanged, MonitorMode4.CheckedChanged, MonitorMode5.CheckedChanged, MonitorMode6.CheckedChanged, MonitorMode7.CheckedChanged, MonitorMode8.CheckedChanged
        Try
            ' A sender that is not a valrevexCheckBox throws here, and the empty Catch ignores the
            ' event.
            Dim MonitorBox As valrevexCheckBox = CType(sender, valrevexCheckBox)

            Dim Assigned As Boolean
            ' The sender is matched by reference to find its port. The branches differ only in
            ' their controls and the port number string.
            If sender Is MonitorMode1 Then
                MirrorTo1.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned1.Checked And Not Assigned1.valrevexDisableText
                ' This is the same IncludeIn rule MirrorToX_TextChanged applies, so the two
                ' handlers agree whichever control changes last.
                IncludeIn1.valrevexDisableText = MonitorBox.Checked Or MirrorTo1.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ' The port number is passed as text because ClearMirrors compares it with each
                    ' MirrorTo box's displayed text.
                    ClearMirrors("1")
                End If

            ElseIf sender Is MonitorMode2 Then
                MirrorTo2.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned2.Checked And Not Assigned2.valrevexDisableText
                IncludeIn2.valrevexDisableText = MonitorBox.Checked Or MirrorTo2.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("2")
                End If

            ElseIf sender Is MonitorMode3 Then
                MirrorTo3.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned3.Checked And Not Assigned3.valrevexDisableText
                IncludeIn3.valrevexDisableText = MonitorBox.Checked Or MirrorTo3.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("3")
                End If

            ElseIf sender Is MonitorMode4 Then
                MirrorTo4.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned4.Checked And Not Assigned4.valrevexDisableText
                IncludeIn4.valrevexDisableText = MonitorBox.Checked Or MirrorTo4.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("4")
                End If

            ElseIf sender Is MonitorMode5 Then
                MirrorTo5.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned5.Checked And Not Assigned5.valrevexDisableText
                IncludeIn5.valrevexDisableText = MonitorBox.Checked Or MirrorTo5.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("5")
                End If

            ElseIf sender Is MonitorMode6 Then
                MirrorTo6.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned6.Checked And Not Assigned6.valrevexDisableText
                IncludeIn6.valrevexDisableText = MonitorBox.Checked Or MirrorTo6.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("6")
                End If

            ElseIf sender Is MonitorMode7 Then
                MirrorTo7.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned7.Checked And Not Assigned7.valrevexDisableText
                IncludeIn7.valrevexDisableText = MonitorBox.Checked Or MirrorTo7.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("7")
                End If

            ElseIf sender Is MonitorMode8 Then
                MirrorTo8.valrevexDisableText = MonitorBox.Checked
                Assigned = Assigned8.Checked And Not Assigned8.valrevexDisableText
                IncludeIn8.valrevexDisableText = MonitorBox.Checked Or MirrorTo8.Text = "-" Or Not Assigned
                If Not MonitorBox.Checked Then
                    ClearMirrors("8")
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checks all eight MirrorTo boxes, since several can target the same port. For example, when
    ''' port 3 stops monitoring, every box showing '3' goes back to its first entry. Changing
    ''' SelectedIndex can raise TextChanged, which then runs MirrorToX_TextChanged for that box.
    ''' </summary>
    Private Sub ClearMirrors(ByVal MirrorPort As String)
        'Sets any mirrors for the port to be mirrored to 0
        Try
            If MirrorTo1.Text = MirrorPort Then
                MirrorTo1.SelectedIndex = 0
            End If
            If MirrorTo2.Text = MirrorPort Then
                MirrorTo2.SelectedIndex = 0
            End If
            If MirrorTo3.Text = MirrorPort Then
                MirrorTo3.SelectedIndex = 0
            End If
            If MirrorTo4.Text = MirrorPort Then
                MirrorTo4.SelectedIndex = 0
            End If
            If MirrorTo5.Text = MirrorPort Then
                MirrorTo5.SelectedIndex = 0
            End If
            If MirrorTo6.Text = MirrorPort Then
                MirrorTo6.SelectedIndex = 0
            End If
            If MirrorTo7.Text = MirrorPort Then
                MirrorTo7.SelectedIndex = 0
            End If
            If MirrorTo8.Text = MirrorPort Then
                MirrorTo8.SelectedIndex = 0
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Runs when a mirror target changes, including changes made by ClearMirrors. For example, if
    ''' port 2 is assigned, not monitoring and targets '5', IncludeIn2 stays active. Changing its
    ''' target to '-' unchecks IncludeIn2 and then greys it.
    ''' </summary>
    Private Sub MirrorToX_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MirrorTo1.TextChanged, MirrorTo2.TextChanged, MirrorTo3.TextChanged, MirrorTo4.TextChanged, MirrorTo5.TextChanged, MirrorTo6.TextChanged, MirrorTo7.TextChanged, MirrorTo8.TextChanged
        Try
            'Enable or disable include in checkbox based on whether
            'there's a mirror port selected
            Dim MirrorToBox As valrevexComboBox = CType(sender, valrevexComboBox)
            ' Assigned is True only when the port's Assigned box is both checked and not greyed.
            Dim Assigned As Boolean = False

            ' A sender that is not MirrorTo1 to MirrorTo8 matches no branch and changes nothing. A
            ' sender that is not a valrevexComboBox fails the CType above, and the empty Catch
            ' ignores the event.
            If MirrorToBox Is MirrorTo1 Then
                Assigned = Assigned1.Checked And Not Assigned1.valrevexDisableText
                ' Choosing '-' unchecks IncludeIn before it is greyed on the next line, so a
                ' greyed IncludeIn is never left checked.
                If MirrorToBox.Text = "-" Then
                    IncludeIn1.Checked = False
                End If
                IncludeIn1.valrevexDisableText = MonitorMode1.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo2 Then
                Assigned = Assigned2.Checked And Not Assigned2.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn2.Checked = False
                End If
                IncludeIn2.valrevexDisableText = MonitorMode2.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo3 Then
                Assigned = Assigned3.Checked And Not Assigned3.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn3.Checked = False
                End If
                IncludeIn3.valrevexDisableText = MonitorMode3.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo4 Then
                Assigned = Assigned4.Checked And Not Assigned4.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn4.Checked = False
                End If
                IncludeIn4.valrevexDisableText = MonitorMode4.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo5 Then
                Assigned = Assigned5.Checked And Not Assigned5.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn5.Checked = False
                End If
                IncludeIn5.valrevexDisableText = MonitorMode5.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo6 Then
                Assigned = Assigned6.Checked And Not Assigned6.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn6.Checked = False
                End If
                IncludeIn6.valrevexDisableText = MonitorMode6.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo7 Then
                Assigned = Assigned7.Checked And Not Assigned7.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn7.Checked = False
                End If
                IncludeIn7.valrevexDisableText = MonitorMode7.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            ElseIf MirrorToBox Is MirrorTo8 Then
                Assigned = Assigned8.Checked And Not Assigned8.valrevexDisableText
                If MirrorToBox.Text = "-" Then
                    IncludeIn8.Checked = False
                End If
                IncludeIn8.valrevexDisableText = MonitorMode8.Checked Or MirrorToBox.Text = "-" Or Not Assigned
            End If
        Catch
        End Try
    End Sub

End Class
