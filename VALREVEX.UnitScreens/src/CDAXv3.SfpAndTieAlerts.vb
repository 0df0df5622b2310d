' Keeps the optic (SFP) panels for ports Q and P and the tie-cable controls of CDAXv3 in step with
' values pushed from the unit. The alert handlers first store their value in a field: the port
' format, the companion and asleep flags, or the optic alarm flags. They then refresh controls
' only while the matching tab is selected, which is index 4 for the SFP display and index 5 for
' tie crosspoints. ShowHideSfpControls chooses, for each port, between the readouts and two
' message labels. A change to a port's SFP status text then pushes a disable flag to every readout
' and ends by recolouring the received-level box. The loopback and Force AIS combos on the same
' port reset each other, and m_PortFormat is the state shared by the SFP and tie logic.
Imports VALREVEX.ValrevexComboBox
Partial Public Class CDAXv3
    Inherits UnitBaseControl

#Region "XP section"

#Region "SFP Code: SFP A/B View- SFP A"

#Region "XP- SFP P Alert"

    ''' <summary>The port formats GetPortFormat reads from a port's XpFormat code.</summary>
    Public Enum XpMode
        Off
        T1E1
        SFP
        Tie
        Other
    End Enum
    ''' <summary>
    ''' Has four entries, indexes 0 to 3, written by TiePortModeAlert, where 0 is S, 1 is R, 2 is Q
    ''' and 3 is P. ShowHideSfpControls reads entry 2 for port Q and entry 3 for port P. Entries
    ''' start as Off, the enum's first value, until an alert fills them.
    ''' </summary>
    Private m_PortFormat(3) As XpMode   'need this variable to allow tracking of new port formats without rescanning all

    'One alert for both
    Sub ModeIsAsleepAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            ' If CBool cannot convert Value, it throws before the assignment, so m_UnitIsAsleep
            ' keeps its previous state and the exception goes to TransferError.
            m_UnitIsAsleep = CBool(Value)

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                ' Both ports are refreshed because the asleep flag is part of the visibility test
                ' for Q and P alike. When another tab is selected, this handler leaves both panels
                ' as they were.
                ShowHideSfpControls(0)
                ShowHideSfpControls(1)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same pattern as ModeIsAsleepAlert, but stores the companion flag. Either flag
    ''' being True puts both SFP panels into the 'Not On-Line' message state.
    ''' </summary>
    Sub SfpCompanionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            m_IsCompanion = CBool(Value)

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                ShowHideSfpControls(0)
                ShowHideSfpControls(1)
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SfpCompanionAlert")
        End Try
    End Sub

    ''' <summary>
    ''' An index of 0 handles port Q, which reads m_PortFormat(2), and 1 handles port P, which reads
    ''' m_PortFormat(3); any other index changes nothing. A port's readouts are shown only when its
    ''' format is SFP, the paddleboard type is None, and the unit is neither companion nor asleep.
    ''' Otherwise the two message labels take their place. Any exception is swallowed without being
    ''' reported.
    ''' </summary>
    Private Sub ShowHideSfpControls(ByVal index As Integer)
        Try
            ' Returns before touching any control when Unit is Nothing, so the panels keep
            ' whatever visibility they already had.
            If Unit Is Nothing Then Exit Sub
            Dim bValue As Boolean = False
            Dim sMsg1 As String, sMsg2 As String
            Dim sMsgQX As String = "To enable Optic Port Q, set Port Q mode to 'Optic' in the Cross-Connect tab"
            Dim sMsgPX As String = "To enable Optic Port P, set Port P mode to 'Optic' in the Cross-Connect tab"
            Dim sMsgX As String = "See companion unit for SFP information"
            Dim sMsgX2 As String = "Optic ports are available only when the unit is used with 86486-80/67 paddleboard"
            sMsg1 = "Not Enabled"
            sMsg2 = "Not On-Line"

            Select Case index

                Case 0
                    ' Example: format SFP, paddleboard None, companion False and asleep True gives
                    ' True And True And Not (False Or True), which is False. The readouts hide and
                    ' the message labels appear.
                    bValue = (m_PortFormat(2) = XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None And Not (m_IsCompanion Or m_UnitIsAsleep))

                    lblMessage1Q.Visible = Not bValue
                    lblMessage2Q.Visible = Not bValue
                    ' The branches are tested in order, so a non-SFP format with paddleboard None
                    ' takes priority over companion or asleep. For example, format Tie with None
                    ' while asleep shows the 'set Port Q mode' hint with 'Not Enabled', not 'Not
                    ' On-Line'.
                    If lblMessage2Q.Visible Then
                        If m_PortFormat(2) <> XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                            lblMessage2Q.Text = sMsgQX
                            lblMessage1Q.Text = sMsg1
                        ElseIf m_IsCompanion Or m_UnitIsAsleep Then
                            lblMessage2Q.Text = sMsgX
                            lblMessage1Q.Text = sMsg2
                        ElseIf m_PaddleboardType <> valrevexCrossConnect.PaddleBoardTypes.None Then
                            lblMessage2Q.Text = sMsgX2
                            lblMessage1Q.Text = sMsg1
                        Else
                            lblMessage2Q.Text = "-"
                            lblMessage1Q.Text = sMsg1
                        End If
                    End If

                    ' This flag on the status box is the starting value that
                    ' SFPStatusQ_TextChanged reads. A hidden panel therefore has all its readouts
                    ' marked disabled the next time the status text changes.
                    SFPStatusQ.valrevexDisableText = Not bValue
                    SFPStatusQ.Visible = bValue
                    SfpOpticSigStatusQ.Visible = bValue
                    SfpOpticRcvLevelQ.Visible = bValue
                    SfpOpticLevelAlertQ.Visible = bValue
                    SfpOpticLevelFailQ.Visible = bValue
                    SfpLaserCurrentQ.Visible = bValue
                    SfpOpticXmtLevelQ.Visible = bValue
                    SfpTemperatureQ.Visible = bValue
                    SfpSerialNumQ.Visible = bValue
                    SfpFiberQ.Visible = bValue
                    SfpDistanceQ.Visible = bValue
                    sfpWavelengthQ.Visible = bValue
                    SfpConnectorQ.Visible = bValue
                    SfpCodeQ.Visible = bValue
                    SfpVendorNameQ.Visible = bValue
                    SfpVendorPartNumQ.Visible = bValue
                    SfpVendorRevisionQ.Visible = bValue
                    SfpCvNearQ.Visible = bValue
                    SfpCvFarQ.Visible = bValue
                    SfpBERNearQ.Visible = bValue
                    SfpBERFarQ.Visible = bValue
                    SfpSendCvQ.Visible = bValue
                    SfpClearCvQ.Visible = bValue
                    SfpLoopbackQ.Visible = bValue
                    SfpForceAISQ.Visible = bValue

                    lblSFPStatusQ.Visible = bValue
                    lblSfpOpticSigStatusQ.Visible = bValue
                    lblSfpOpticRcvLevelQ.Visible = bValue
                    lblSfpOpticLevelAlertQ.Visible = bValue
                    lblSfpOpticLevelFailQ.Visible = bValue

                    lblSfpLaserCurrentQ.Visible = bValue
                    lblSfpOpticXmtLevelQ.Visible = bValue
                    lblSfpTemperatureQ.Visible = bValue

                    ' The paired labels get opposite z-order calls: Fiber goes back and Connector
                    ' comes forward, Distance goes back and Wavelength comes forward, and so on.
                    ' Each pair's stacking order is reset every time the panel is refreshed.
                    lblSfpFiberQ.Visible = bValue : lblSfpFiberQ.SendToBack()
                    lblSfpConnectorQ.Visible = bValue : lblSfpConnectorQ.BringToFront()
                    lblSfpDistanceQ.Visible = bValue : lblSfpDistanceQ.SendToBack()
                    lblSfpWavelengthQ.Visible = bValue : lblSfpWavelengthQ.BringToFront()

                    lblSfpCodeQ.Visible = bValue : lblSfpCodeQ.SendToBack()
                    lblSfpSerialNumQ.Visible = bValue : lblSfpSerialNumQ.BringToFront()
                    lblSfpVendorNameQ.Visible = bValue
                    lblSfpVendorPartNumQ.Visible = bValue : lblSfpVendorPartNumQ.SendToBack()
                    lblSfpVendorRevisionQ.Visible = bValue : lblSfpVendorRevisionQ.BringToFront()
                    lblSfpBERNearQ.Visible = bValue : lblSfpBERNearQ.SendToBack()
                    lblSfpCvNearQ.Visible = bValue : lblSfpCvNearQ.BringToFront()
                    lblSfpBERFarQ.Visible = bValue : lblSfpBERFarQ.SendToBack()
                    lblSfpCvFarQ.Visible = bValue : lblSfpCvFarQ.BringToFront()
                    lblSfpLineQ.Visible = bValue
                    lblSfpLoopbackQ.Visible = bValue
                    lblSfpForceAISQ.Visible = bValue

                Case 1
                    ' Mirrors case 0 for port P using m_PortFormat(3). Here the status box's
                    ' disable flag is set before the message labels, but nothing in between reads
                    ' it, so the result is the same.
                    bValue = (m_PortFormat(3) = XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None And Not (m_IsCompanion Or m_UnitIsAsleep))

                    SFPStatusP.valrevexDisableText = Not bValue
                    lblMessage1P.Visible = Not bValue
                    lblMessage2P.Visible = Not bValue
                    If lblMessage2P.Visible Then
                        If m_PortFormat(3) <> XpMode.SFP And m_PaddleboardType = valrevexCrossConnect.PaddleBoardTypes.None Then
                            lblMessage2P.Text = sMsgPX
                            lblMessage1P.Text = sMsg1
                        ElseIf m_IsCompanion Or m_UnitIsAsleep Then
                            lblMessage2P.Text = sMsgX
                            lblMessage1P.Text = sMsg2
                        ElseIf m_PaddleboardType <> valrevexCrossConnect.PaddleBoardTypes.None Then
                            lblMessage2P.Text = sMsgX2
                            lblMessage1P.Text = sMsg1
                        Else
                            lblMessage2P.Text = "-"
                            lblMessage1P.Text = sMsg1
                        End If
                    End If

                    SFPStatusP.Visible = bValue
                    SfpOpticSigStatusP.Visible = bValue
                    SfpOpticRcvLevelP.Visible = bValue
                    SfpOpticLevelAlertP.Visible = bValue
                    SfpOpticLevelFailP.Visible = bValue
                    SfpLaserCurrentP.Visible = bValue
                    SfpOpticXmtLevelP.Visible = bValue
                    SfpTemperatureP.Visible = bValue
                    SfpSerialNumP.Visible = bValue
                    SfpFiberP.Visible = bValue
                    SfpDistanceP.Visible = bValue
                    SfpWavelengthP.Visible = bValue
                    SfpConnectorP.Visible = bValue
                    SfpCodeP.Visible = bValue
                    SfpVendorNameP.Visible = bValue
                    SfpVendorPartNumP.Visible = bValue
                    SfpVendorRevisionP.Visible = bValue
                    SfpCvNearP.Visible = bValue
                    SfpCvFarP.Visible = bValue
                    SfpBERNearP.Visible = bValue
                    SfpBERFarP.Visible = bValue
                    SfpSendCvP.Visible = bValue
                    SfpClearCvP.Visible = bValue
                    SfpLoopbackP.Visible = bValue
                    SfpForceAISP.Visible = bValue

                    lblSFPStatusP.Visible = bValue
                    lblSfpOpticSigStatusP.Visible = bValue
                    lblSfpOpticRcvLevelP.Visible = bValue
                    lblSfpOpticLevelAlertP.Visible = bValue
                    lblSfpOpticLevelFailP.Visible = bValue

                    lblSfpLaserCurrentP.Visible = bValue
                    lblSfpOpticXmtLevelP.Visible = bValue
                    lblsfpTemperatureP.Visible = bValue

                    lblSfpFiberP.Visible = bValue : lblSfpFiberP.SendToBack()
                    lblSfpConnectorP.Visible = bValue : lblSfpConnectorP.BringToFront()
                    lblSfpDistanceP.Visible = bValue : lblSfpDistanceP.SendToBack()
                    lblSfpWavelengthP.Visible = bValue : lblSfpWavelengthP.BringToFront()

                    lblSfpCodeP.Visible = bValue : lblSfpCodeP.SendToBack()
                    lblSfpSerialNumP.Visible = bValue : lblSfpSerialNumP.BringToFront()
                    lblSfpVendorNameP.Visible = bValue
                    lblSfpVendorPartNumP.Visible = bValue : lblSfpVendorPartNumP.SendToBack()
                    lblSfpVendorRevisionP.Visible = bValue : lblSfpVendorRevisionP.BringToFront()
                    lblSfpBERNearP.Visible = bValue : lblSfpBERNearP.SendToBack()
                    lblSfpCvNearP.Visible = bValue : lblSfpCvNearP.BringToFront()
                    lblSfpBERFarP.Visible = bValue : lblSfpBERFarP.SendToBack()
                    lblSfpCvFarP.Visible = bValue : lblSfpCvFarP.BringToFront()
                    lblSfpLineP.Visible = bValue
                    lblSfpLoopbackP.Visible = bValue
                    lblSfpForceAISP.Visible = bValue

            End Select
        Catch
        End Try
    End Sub

#End Region

#Region "XpSFP - Alarm Color"

    ''' <summary>
    ''' Identical values return early, so the received-level colour is only recomputed on an actual
    ''' change, and only while tab 4 is selected. A value that CBool cannot convert leaves the flag
    ''' untouched.
    ''' </summary>
    Sub OnOpticLevelAlarmAlertQ(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim v As Boolean
            v = CBool(Value)
            If m_OpticLevelAlarmQ = v Then Exit Sub
            m_OpticLevelAlarmQ = v

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                UpdateOpticLevelReceivedBackColor(0)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelAlarmAlertQ")
        End Try
    End Sub

    ''' <summary>
    ''' Same flow as the alarm handler above, but for the fail flag on port Q. Because the fail flag
    ''' takes precedence in UpdateOpticLevelReceivedBackColor, setting it turns the box red even
    ''' when the alarm flag is also set.
    ''' </summary>
    Sub OnOpticLevelFailAlertQ(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim v As Boolean
            v = CBool(Value)
            If m_OpticLevelFailAlarmQ = v Then Exit Sub
            m_OpticLevelFailAlarmQ = v

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                UpdateOpticLevelReceivedBackColor(0)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelFailAlertQ")
        End Try
    End Sub


    ''' <summary>
    ''' Port P counterpart of OnOpticLevelAlarmAlertQ. It recolours index 1, the SfpOpticRcvLevelP
    ''' box.
    ''' </summary>
    Sub OnOpticLevelAlarmAlertP(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim v As Boolean
            v = CBool(Value)
            If m_OpticLevelAlarmP = v Then Exit Sub
            m_OpticLevelAlarmP = v

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                UpdateOpticLevelReceivedBackColor(1)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelAlarmAlertP")
        End Try
    End Sub

    ''' <summary>
    ''' Port P counterpart of OnOpticLevelFailAlertQ, again recolouring only when the value changes
    ''' and tab 4 is selected.
    ''' </summary>
    Sub OnOpticLevelFailAlertP(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim v As Boolean
            v = CBool(Value)
            If m_OpticLevelFailAlarmP = v Then Exit Sub
            m_OpticLevelFailAlarmP = v

            'Update controls when the Display Type tab is currently displayed
            If MainTabControl.SelectedIndex = 4 Then 'Display Type Tab
                UpdateOpticLevelReceivedBackColor(1)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelFailAlertP")
        End Try
    End Sub

    ''' <summary>
    ''' Index 0 colours port Q's received-level box and index 1 colours port P's. Precedence is
    ''' checked in this order: disabled text gives a Control background with black text; the fail
    ''' flag gives red with yellow text; the alarm flag gives orange with black; otherwise the box
    ''' is Control with black. Example: fail True and alarm True gives red and yellow, because fail
    ''' is tested first.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor(ByVal portIndex As Integer)
        Try
            If Unit Is Nothing Then Exit Sub
            Select Case portIndex
                Case 0
                    ' An exception while reading flags or setting colours falls back to the
                    ' neutral Control background with black text rather than leaving a
                    ' half-applied colour.
                    Try
                        If SfpOpticRcvLevelQ.valrevexDisableText Then
                            SfpOpticRcvLevelQ.BackColor = System.Drawing.SystemColors.Control
                            SfpOpticRcvLevelQ.ForeColor = System.Drawing.Color.Black
                        Else
                            If m_OpticLevelFailAlarmQ Then
                                SfpOpticRcvLevelQ.BackColor = Color.Red
                                SfpOpticRcvLevelQ.ForeColor = Color.Yellow
                            Else
                                SfpOpticRcvLevelQ.ForeColor = Color.Black
                                If m_OpticLevelAlarmQ Then
                                    SfpOpticRcvLevelQ.BackColor = Color.Orange
                                Else
                                    SfpOpticRcvLevelQ.BackColor = System.Drawing.SystemColors.Control
                                End If
                            End If
                        End If
                    Catch
                        SfpOpticRcvLevelQ.BackColor = System.Drawing.SystemColors.Control
                        SfpOpticRcvLevelQ.ForeColor = System.Drawing.Color.Black
                    End Try

                ' Same precedence as case 0, using the port P fail and alarm flags.
                Case 1
                    Try
                        If SfpOpticRcvLevelP.valrevexDisableText Then
                            SfpOpticRcvLevelP.BackColor = System.Drawing.SystemColors.Control
                            SfpOpticRcvLevelP.ForeColor = System.Drawing.Color.Black
                        Else
                            If m_OpticLevelFailAlarmP = True Then
                                SfpOpticRcvLevelP.BackColor = Color.Red
                                SfpOpticRcvLevelP.ForeColor = Color.Yellow
                            Else
                                SfpOpticRcvLevelP.ForeColor = Color.Black
                                If m_OpticLevelAlarmP = True Then
                                    SfpOpticRcvLevelP.BackColor = Color.Orange
                                Else
                                    SfpOpticRcvLevelP.BackColor = System.Drawing.SystemColors.Control
                                End If
                            End If
                        End If
                    Catch
                        SfpOpticRcvLevelP.BackColor = System.Drawing.SystemColors.Control
                        SfpOpticRcvLevelP.ForeColor = System.Drawing.Color.Black
                    End Try
            End Select
        Catch

        End Try
    End Sub

#End Region

#Region "SFP Feedback"
    'use these subs instead of interceptors for SFP...changed for speed
    Private Sub SignalStatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SfpOpticSigStatusQ.TextChanged
        ' Recolours port Q whenever its signal status text changes, whichever tab is selected, so
        ' the colour follows fresh data even without an alarm alert.
        Try
            UpdateOpticLevelReceivedBackColor(0)
        Catch
        End Try
    End Sub
    Private Sub SignalStatusP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SfpOpticSigStatusP.TextChanged
        Try
            UpdateOpticLevelReceivedBackColor(1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Empty text returns at once, so clearing the status does not touch the readout flags. The
    ''' disable flag starts from the status box's own flag, set by ShowHideSfpControls. Only when
    ''' that flag is False does the ValueTag of the current text decide.
    ''' </summary>
    Private Sub SFPStatusQ_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SFPStatusQ.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If SFPStatusQ Is Nothing Then Exit Sub
            If SFPStatusQ.Text = "" Then Exit Sub

            Dim ds As Boolean
            ds = SFPStatusQ.valrevexDisableText

            ' Example: a ValueTag of 1 gives ds True and disables every readout below; a tag of 3
            ' gives ds False and enables them.
            If Not ds Then ds = (SFPStatusQ.ValueTag(SFPStatusQ.Text) < 2)
            SfpOpticSigStatusQ.valrevexDisableText = ds
            SfpOpticRcvLevelQ.valrevexDisableText = ds
            SfpOpticLevelAlertQ.valrevexDisableText = ds
            SfpOpticLevelFailQ.valrevexDisableText = ds
            SfpLaserCurrentQ.valrevexDisableText = ds
            SfpOpticXmtLevelQ.valrevexDisableText = ds
            SfpTemperatureQ.valrevexDisableText = ds
            SfpSerialNumQ.valrevexDisableText = ds

            SfpFiberQ.valrevexDisableText = ds
            SfpDistanceQ.valrevexDisableText = ds
            sfpWavelengthQ.valrevexDisableText = ds
            SfpConnectorQ.valrevexDisableText = ds
            SfpCodeQ.valrevexDisableText = ds
            SfpVendorNameQ.valrevexDisableText = ds
            SfpVendorPartNumQ.valrevexDisableText = ds
            SfpVendorRevisionQ.valrevexDisableText = ds

            SfpCvNearQ.valrevexDisableText = ds
            SfpCvFarQ.valrevexDisableText = ds
            SfpBERNearQ.valrevexDisableText = ds
            SfpBERFarQ.valrevexDisableText = ds
            SfpLoopbackQ.valrevexDisableText = ds
            SfpForceAISQ.valrevexDisableText = ds

            ' The send and clear buttons follow the same flag as the readouts, so they are
            ' disabled whenever the data is.
            SfpSendCvQ.valrevexDisableText = ds
            SfpClearCvQ.valrevexDisableText = ds

            ' This must follow the flag updates above, because the colour depends on
            ' SfpOpticRcvLevelQ.valrevexDisableText.
            UpdateOpticLevelReceivedBackColor(0)

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Port P counterpart of SFPStatusQ_TextChanged, with the same early exits and the same
    ''' ValueTag threshold.
    ''' </summary>
    Private Sub SFPStatusP_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SFPStatusP.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If SFPStatusP Is Nothing Then Exit Sub
            If SFPStatusP.Text = "" Then Exit Sub

            Dim ds As Boolean
            ds = SFPStatusP.valrevexDisableText
            If Not ds Then ds = (SFPStatusP.ValueTag(SFPStatusP.Text) < 2)
            SfpOpticSigStatusP.valrevexDisableText = ds
            SfpOpticRcvLevelP.valrevexDisableText = ds
            SfpOpticLevelAlertP.valrevexDisableText = ds
            SfpOpticLevelFailP.valrevexDisableText = ds
            SfpLaserCurrentP.valrevexDisableText = ds
            SfpOpticXmtLevelP.valrevexDisableText = ds
            SfpTemperatureP.valrevexDisableText = ds
            SfpSerialNumP.valrevexDisableText = ds
            SfpFiberP.valrevexDisableText = ds
            SfpDistanceP.valrevexDisableText = ds
            SfpWavelengthP.valrevexDisableText = ds
            SfpConnectorP.valrevexDisableText = ds
            SfpCodeP.valrevexDisableText = ds
            SfpVendorNameP.valrevexDisableText = ds
            SfpVendorPartNumP.valrevexDisableText = ds
            SfpVendorRevisionP.valrevexDisableText = ds
            SfpCvNearP.valrevexDisableText = ds
            SfpCvFarP.valrevexDisableText = ds
            SfpBERNearP.valrevexDisableText = ds
            SfpBERFarP.valrevexDisableText = ds
            SfpLoopbackP.valrevexDisableText = ds
            SfpForceAISP.valrevexDisableText = ds
            SfpSendCvP.valrevexDisableText = ds
            SfpClearCvP.valrevexDisableText = ds

            ' Runs after all the flags are set, because the colour depends on
            ' SfpOpticRcvLevelP.valrevexDisableText.
            UpdateOpticLevelReceivedBackColor(1)

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' valrevexDpArrayIndex 0 is port Q and 1 is port P. Other indexes are ignored.
    ''' </summary>
    Private Sub SfpLoopback_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles SfpLoopbackP.OnCbValueChanged, SfpLoopbackQ.OnCbValueChanged
        Try
            ' The array index chooses the Force AIS combo on the same port as the loopback combo
            ' that changed. An index other than 0 or 1 does nothing.
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    UpdateSFPTests(cb, SfpForceAISQ)
                Case 1
                    UpdateSFPTests(cb, SfpForceAISP)
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".Loopback_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' This is the reverse of the loopback handler: a Force AIS change may reset the loopback combo
    ''' on the same port.
    ''' </summary>
    Private Sub SfpForceAis_OnCbValueChanged(ByVal cb As valrevexComboBox) Handles SfpForceAISP.OnCbValueChanged, SfpForceAISQ.OnCbValueChanged
        Try
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    UpdateSFPTests(cb, SfpLoopbackQ)
                Case 1
                    UpdateSFPTests(cb, SfpLoopbackP)
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".ForceAis_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Reads the ValueTag of cbTest1's current text. If that tag is above 1, cbTest2 is moved to
    ''' item 0, so both tests on a port are not left above that level. Example: a loopback tag of 2
    ''' with Force AIS at index 3 sets Force AIS to index 0, while a tag of 0 or 1 leaves Force AIS
    ''' alone. Empty text or a Nothing Unit returns without change.
    ''' </summary>
    Private Sub UpdateSFPTests(ByVal cbTest1 As valrevexComboBox, ByVal cbTest2 As valrevexComboBox)
        Try
            If Unit Is Nothing Then Exit Sub
            If cbTest1.Text = "" Then Exit Sub
            Dim iValue As Integer
            iValue = cbTest1.ValueTag(cbTest1.Text)
            If iValue > 1 Then
                ' The index check skips the assignment when cbTest2 is already at item 0.
                If cbTest2.SelectedIndex <> 0 Then
                    cbTest2.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSFPTests")
        End Try
    End Sub

#End Region

#End Region

#Region "Tie Port Mode section"

    ''' <summary>
    ''' Converts Value with CInt, maps it through GetPortFormat, and stores the result under Index,
    ''' where 0 is S, 1 is R, 2 is Q and 3 is P. The store happens whichever tab is selected. An
    ''' Index outside 0 to 3 throws on the array write and is passed to TransferError. This handler
    ''' does not refresh the SFP panels; they pick up the new format the next time
    ''' ShowHideSfpControls runs.
    ''' </summary>
    Sub TiePortModeAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim vMode As XpMode
            vMode = GetPortFormat(CInt(Value))
            m_PortFormat(Index) = vMode

            'Update controls when the tie Crosspoints tab is currently displayed
            If MainTabControl.SelectedIndex = 5 Then 'Tie Crosspoints Tab
                Select Case Index
                    Case 0
                        ' A cable box is disabled unless its port is in Tie format. Example: port
                        ' Q switching to SFP disables TieCableQ.
                        TieCableS.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 1
                        TieCableR.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 2
                        TieCableQ.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 3
                        TieCableP.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                End Select
            End If

            ' Runs on every tab, unlike the per-port flag above, so the group box and the 'no tie'
            ' label always follow m_PortFormat.
            TieGroupBoxShowHide()

        Catch ex As Exception
            TransferError(ex, Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' When grbTie is enabled, the group box shows if any port is Tie and lblNoTie shows otherwise.
    ''' When grbTie is disabled, only lblNoTie is forced visible and grbTie's visibility is left as
    ''' it was.
    ''' </summary>
    Sub TieGroupBoxShowHide()
        Try
            If grbTie.Enabled Then
                Dim foundTie As Boolean = False
                ' The loop stops at the first Tie entry. If all four entries are Off, as they are
                ' before any alert, the group box is hidden.
                For ix As Integer = 0 To 3
                    If m_PortFormat(ix) = XpMode.Tie Then
                        foundTie = True
                        Exit For
                    End If
                Next
                If Not foundTie Then
                    lblNoTie.Visible = True
                    grbTie.Visible = False
                Else
                    lblNoTie.Visible = False
                    grbTie.Visible = True
                End If
            Else
                lblNoTie.Visible = True
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".TieGroupBoxShowHide")
        End Try
    End Sub

#End Region

#End Region

End Class
