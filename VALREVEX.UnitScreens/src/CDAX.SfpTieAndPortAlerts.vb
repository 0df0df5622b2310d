' Handles alerts and control events for one unit screen. Each alert handler converts its value,
' stores it in a field (optic level flags, m_PortFormat, m_PdhMode, m_AssignedPorts) or pushes it
' to the cross-connect columns, and repaints only when the tab showing the affected controls is
' selected. TextChanged handlers on status labels pass a disabled state down to that port's detail
' labels, and then recolour the received-level label where one exists. Port-indexed arrays use 0
' to 3 for S, R, Q, P on the TIE and cross-connect paths, but 0 for Q and 1 for P on the
' optic-level path. Caught errors go to TransferError with the method name, but some event
' handlers discard them silently.
#Region "Imports statements"

Option Strict On
Imports System
Imports System.Math
Imports System.Drawing
Imports System.Windows.Forms
Imports Ray.ValrevexControlLib
Imports Ray.AlarmLib
Imports Ray.ValrevexObjects
Imports VALREVEX.ValrevexDefs

#End Region

#Region "    CDAX"

#Region "    CdaxHwFilters"

Partial Public Class CDAX
    Inherits UnitBaseControl

#Region "    CDAX Optic Level alert handlers"

    ''' <summary>
    ''' Converts the alert value to Boolean and caches it as the port Q fail flag. If CBool cannot
    ''' convert the value, the exception goes to TransferError and the flag is left unchanged.
    ''' </summary>
    Public Sub OnOpticLevelFailAlertQ(ByVal sender As ValrevexObjects.valrevexAlert, _
                                    ByVal Value As Object, ByVal Index As Integer)

        Try
            Dim NewValue As Boolean

            NewValue = CBool(Value)

            ' Comparing against the cached flag means a repeated alert with the same value causes
            ' no repaint.
            If m_OpticLevelFailAlarmQ <> NewValue Then
                m_OpticLevelFailAlarmQ = NewValue

                ' The repaint happens only while tab 4 is selected. Otherwise the new flag is
                ' applied the next time a status label's text change recolours the label.
                If MainTabControl.SelectedIndex = 4 Then
                    UpdateOpticLevelReceivedBackColor(0)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelFailAlertQ")
        End Try
    End Sub

    ''' <summary>
    ''' Port P counterpart for the alarm flag, which turns the label orange when no fail flag is
    ''' set. It repaints index 1.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlertP(ByVal sender As ValrevexObjects.valrevexAlert, _
                                        ByVal Value As Object, ByVal Index As Integer)

        Try
            Dim NewValue As Boolean

            NewValue = CBool(Value)

            If m_OpticLevelAlarmP <> NewValue Then
                m_OpticLevelAlarmP = NewValue

                If MainTabControl.SelectedIndex = 4 Then
                    UpdateOpticLevelReceivedBackColor(1)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlertP")
        End Try
    End Sub

    ''' <summary>
    ''' Port P fail flag. In the colour logic a set fail flag takes priority over the alarm flag.
    ''' </summary>
    Public Sub OnOpticLevelFailAlertP(ByVal sender As ValrevexObjects.valrevexAlert, _
                                       ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean

            NewValue = CBool(Value)

            If m_OpticLevelFailAlarmP <> NewValue Then
                m_OpticLevelFailAlarmP = NewValue

                If MainTabControl.SelectedIndex = 4 Then
                    UpdateOpticLevelReceivedBackColor(1)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelFailAlertP")
        End Try
    End Sub

    ''' <summary>
    ''' Colours one received-level label by priority: a disabled label is neutral, otherwise fail
    ''' gives red on yellow, alarm gives orange on black, and neither gives neutral. Example:
    ''' fail=True and alarm=True gives red/yellow, because fail is tested first. A portIndex other
    ''' than 0 or 1 changes nothing, and so does a call made before Unit is set.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor(ByVal portIndex As Integer)

        Try

            If Unit Is Nothing Then Exit Sub

            Select Case portIndex
                Case 0
                    ' If reading a control property throws, the label is reset to neutral colours
                    ' rather than left half-painted.
                    Try
                        If SfpOpticRcvLevelQ.valrevexDisableText Then
                            SfpOpticRcvLevelQ.BackColor = SystemColors.Control
                            SfpOpticRcvLevelQ.ForeColor = Color.Black

                        Else
                            If m_OpticLevelFailAlarmQ Then
                                SfpOpticRcvLevelQ.BackColor = Color.Red
                                SfpOpticRcvLevelQ.ForeColor = Color.Yellow
                            Else
                                ' The foreground is set to black once, before the background is
                                ' chosen, so it covers both the alarm case and the clear case.
                                SfpOpticRcvLevelQ.ForeColor = Color.Black

                                If m_OpticLevelAlarmQ Then
                                    SfpOpticRcvLevelQ.BackColor = Color.Orange
                                Else
                                    SfpOpticRcvLevelQ.BackColor = SystemColors.Control
                                End If

                            End If

                        End If
                    Catch ex As Exception
                        SfpOpticRcvLevelQ.BackColor = SystemColors.Control
                        SfpOpticRcvLevelQ.ForeColor = Color.Black
                    End Try

                ' Same priority order for port P, driven by the P fail and alarm flags.
                Case 1
                    Try

                        If SfpOpticRcvLevelP.valrevexDisableText Then
                            SfpOpticRcvLevelP.BackColor = SystemColors.Control
                            SfpOpticRcvLevelP.ForeColor = Color.Black
                        Else
                            If m_OpticLevelFailAlarmP Then
                                SfpOpticRcvLevelP.BackColor = Color.Red
                                SfpOpticRcvLevelP.ForeColor = Color.Yellow
                            Else
                                SfpOpticRcvLevelP.ForeColor = Color.Black

                                If m_OpticLevelAlarmP Then
                                    SfpOpticRcvLevelP.BackColor = Color.Orange
                                Else
                                    SfpOpticRcvLevelP.BackColor = SystemColors.Control
                                End If
                            End If
                        End If
                    Catch ex As Exception
                        SfpOpticRcvLevelP.BackColor = SystemColors.Control
                        SfpOpticRcvLevelP.ForeColor = Color.Black
                    End Try
            End Select

        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Reads nothing from the signal-status text itself. Any change simply re-runs the port Q
    ''' colour rule.
    ''' </summary>
    Private Sub SignalStatusQ_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SfpOpticSigStatusQ.TextChanged
        Try
            UpdateOpticLevelReceivedBackColor(0)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Port P version of the signal-status trigger above.
    ''' </summary>
    Private Sub SignalStatusP_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SfpOpticSigStatusP.TextChanged
        Try
            UpdateOpticLevelReceivedBackColor(1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Enables or disables every port Q detail label and control as a group, based on the status
    ''' label. Example: a status value tag of 1 gives noEnable=True and greys them all, while a tag
    ''' of 2 or more enables them. Empty text or a missing Unit exits early and keeps the previous
    ''' state.
    ''' </summary>
    Private Sub SFPStatusQ_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SFPStatusQ.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If SFPStatusQ Is Nothing OrElse SFPStatusQ.Text = "" Then Exit Sub

            Dim noEnable As Boolean = SFPStatusQ.valrevexDisableText
            ' The value tag is consulted only when the status label itself is not already
            ' disabled. A disabled status label forces noEnable=True whatever its text.
            If Not noEnable Then noEnable = SFPStatusQ.ValueTag(SFPStatusQ.Text) < 2

            SfpOpticSigStatusQ.valrevexDisableText = noEnable
            SfpOpticRcvLevelQ.valrevexDisableText = noEnable
            SfpOpticLevelAlertQ.valrevexDisableText = noEnable
            SfpOpticLevelFailQ.valrevexDisableText = noEnable
            SfpLaserCurrentQ.valrevexDisableText = noEnable
            SfpOpticXmtLevelQ.valrevexDisableText = noEnable
            SfpTemperatureQ.valrevexDisableText = noEnable
            SfpSerialNumQ.valrevexDisableText = noEnable
            SfpFiberQ.valrevexDisableText = noEnable
            SfpDistanceQ.valrevexDisableText = noEnable
            sfpWavelengthQ.valrevexDisableText = noEnable
            SfpConnectorQ.valrevexDisableText = noEnable
            SfpCodeQ.valrevexDisableText = noEnable
            SfpVendorNameQ.valrevexDisableText = noEnable
            SfpVendorPartNumQ.valrevexDisableText = noEnable
            SfpVendorRevisionQ.valrevexDisableText = noEnable

            SfpCvNearQ.valrevexDisableText = noEnable
            SfpCvFarQ.valrevexDisableText = noEnable
            SfpBERNearQ.valrevexDisableText = noEnable
            SfpBERFarQ.valrevexDisableText = noEnable

            SfpLoopbackQ.valrevexDisableText = noEnable
            SfpForceAISQ.valrevexDisableText = noEnable
            SfpSendCvQ.valrevexDisableText = noEnable
            SfpClearCvQ.valrevexDisableText = noEnable

            ' The received-level colour depends on valrevexDisableText, so it is recomputed after
            ' the disable state changes.
            UpdateOpticLevelReceivedBackColor(0)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Port P mirror of the Q status handler, using the same tag threshold of 2.
    ''' </summary>
    Private Sub SFPStatusP_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles SFPStatusP.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If SFPStatusP Is Nothing OrElse SFPStatusP.Text = "" Then Exit Sub

            Dim noEnable As Boolean = SFPStatusP.valrevexDisableText
            If Not noEnable Then noEnable = SFPStatusP.ValueTag(SFPStatusP.Text) < 2

            SfpOpticSigStatusP.valrevexDisableText = noEnable
            SfpOpticRcvLevelP.valrevexDisableText = noEnable
            SfpOpticLevelAlertP.valrevexDisableText = noEnable
            SfpOpticLevelFailP.valrevexDisableText = noEnable
            SfpLaserCurrentP.valrevexDisableText = noEnable
            SfpOpticXmtLevelP.valrevexDisableText = noEnable
            SfpTemperatureP.valrevexDisableText = noEnable
            SfpSerialNumP.valrevexDisableText = noEnable
            SfpFiberP.valrevexDisableText = noEnable
            SfpDistanceP.valrevexDisableText = noEnable
            SfpWavelengthP.valrevexDisableText = noEnable
            SfpConnectorP.valrevexDisableText = noEnable
            SfpCodeP.valrevexDisableText = noEnable
            SfpVendorNameP.valrevexDisableText = noEnable
            SfpVendorPartNumP.valrevexDisableText = noEnable
            SfpVendorRevisionP.valrevexDisableText = noEnable

            SfpCvNearP.valrevexDisableText = noEnable
            SfpCvFarP.valrevexDisableText = noEnable
            SfpBERNearP.valrevexDisableText = noEnable
            SfpBERFarP.valrevexDisableText = noEnable

            SfpLoopbackP.valrevexDisableText = noEnable
            SfpForceAISP.valrevexDisableText = noEnable
            SfpSendCvP.valrevexDisableText = noEnable
            SfpClearCvP.valrevexDisableText = noEnable

            ' As for port Q, the colour is recomputed after the disable flags change.
            UpdateOpticLevelReceivedBackColor(1)
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' valrevexDpArrayIndex 0 is port Q and 1 is port P. Any other index does nothing.
    ''' </summary>
    Private Sub SfpLoopback_OnCbValueChanged(ByVal cb As valrevexControls.valrevexComboBox) Handles SfpLoopbackP.OnCbValueChanged, SfpLoopbackQ.OnCbValueChanged
        Try
            ' Loopback on one port is checked against the force-AIS box of the same port.
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    UpdateSFPTests(cb, SfpForceAISQ)
                Case 1
                    UpdateSFPTests(cb, SfpForceAISP)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Loopback_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of the loopback handler. A force-AIS change is checked against the same port's
    ''' loopback box, so with the handler above either box can reset the other.
    ''' </summary>
    Private Sub SfpForceAis_OnCbValueChanged(ByVal cb As valrevexControls.valrevexComboBox) Handles SfpForceAISP.OnCbValueChanged, SfpForceAISQ.OnCbValueChanged
        Try
            Select Case cb.valrevexDpArrayIndex
                Case 0
                    UpdateSFPTests(cb, SfpLoopbackQ)
                Case 1
                    UpdateSFPTests(cb, SfpLoopbackP)
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".ForceAis_OnCbValueChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the value tag of cbTest1's current text. A tag above 1 forces cbTest2 back to index
    ''' 0, while a tag of 0 or 1 leaves cbTest2 alone. Example: tag 3 with cbTest2 at index 2 sets
    ''' cbTest2 to 0. Empty text or a missing Unit does nothing.
    ''' </summary>
    Private Sub UpdateSFPTests(ByVal cbTest1 As valrevexControls.valrevexComboBox, ByVal cbTest2 As valrevexControls.valrevexComboBox)
        Try
            If Unit Is Nothing Then Exit Sub
            If cbTest1.Text = "" Then Exit Sub

            Dim tag As Integer = cbTest1.ValueTag(cbTest1.Text)
            If tag > 1 Then
                ' SelectedIndex is assigned only when it differs from 0, so no change event is
                ' raised for a value that is already 0.
                If cbTest2.SelectedIndex <> 0 Then cbTest2.SelectedIndex = 0
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateSFPTests")
        End Try
    End Sub


#End Region

#Region "    TIE alert handlers"

    ''' <summary>
    ''' Maps the raw alert value to an XpMode through GetPortFormat and caches it by port (0=S, 1=R,
    ''' 2=Q, 3=P). The cache is always updated. The cable label's disable flag is set only while tab
    ''' 5 is selected, and it is disabled whenever the mode is not Tie. The group box visibility is
    ''' re-evaluated on every alert.
    ''' </summary>
    Public Sub TiePortModeAlert(ByVal sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim portMode As XpMode

            portMode = GetPortFormat(CInt(Value))
            m_PortFormat(Index) = portMode
            If MainTabControl.SelectedIndex = 5 Then

                Select Case Index
                    Case 0
                        TieCableS.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 1
                        TieCableR.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 2
                        TieCableQ.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                    Case 3
                        TieCableP.valrevexDisableText = (m_PortFormat(Index) <> XpMode.Tie)
                End Select
            End If
            TieGroupBoxShowHide()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TiePortModeAlert")
        End Try
    End Sub

    ''' <summary>
    ''' When grbTie is enabled, the group is shown only if at least one of the four cached port
    ''' formats is Tie, and lblNoTie shows otherwise. Example: formats {other, other, Tie, other}
    ''' stop at i=2 with anyTie=True, so the group shows. When grbTie is disabled, only the label is
    ''' shown and the group's visibility is left as it was.
    ''' </summary>
    Public Sub TieGroupBoxShowHide()
        Try
            If grbTie.Enabled Then
                Dim anyTie As Boolean = False
                ' Reads indices 0 to 3, so m_PortFormat must hold at least four entries.
                For i As Integer = 0 To 3
                    If m_PortFormat(i) = XpMode.Tie Then
                        anyTie = True
                        Exit For
                    End If
                Next
                If Not anyTie Then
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
            TransferError(ex, Me.Name & ".TieGroupBoxShowHide")
        End Try
    End Sub

    ''' <summary>
    ''' The sender's valrevexDpArrayIndex selects the port (0=S to 3=P). Empty text exits early, and
    ''' a sender that is not a valrevexLabel makes CType throw into TransferError.
    ''' </summary>
    Private Sub TieCable_TextChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TieCableP.TextChanged, TieCableQ.TextChanged, TieCableR.TextChanged, TieCableS.TextChanged
        Dim noEnable As Boolean
        Try
            Dim lbl As valrevexLabel = CType(sender, valrevexLabel)
            If (lbl Is Nothing) OrElse (lbl.Text = "") Then Exit Sub
            ' The disable flag is recomputed from the cached format here, because TiePortModeAlert
            ' sets it only while tab 5 is selected.
            lbl.valrevexDisableText = (m_PortFormat(lbl.valrevexDpArrayIndex) <> XpMode.Tie)
            noEnable = False
            ' A disabled cable label disables all downstream labels. Otherwise a value tag below 2
            ' does. Example: a Tie port with a cable tag of 1 gives noEnable=True, so its ring,
            ' node and far-end labels grey out.
            If lbl.valrevexDisableText Then
                noEnable = True
            Else
                noEnable = lbl.ValueTag(lbl.Text) < 2
            End If
            Select Case lbl.valrevexDpArrayIndex
                Case 0
                    TieRingS.valrevexDisableText = noEnable
                    TieNodeS.valrevexDisableText = noEnable
                    FarJvtS.valrevexDisableText = noEnable
                    FarSpeS.valrevexDisableText = noEnable
                    FarVtS.valrevexDisableText = noEnable
                    FarJifPortS.valrevexDisableText = noEnable
                Case 1
                    TieRingR.valrevexDisableText = noEnable
                    TieNodeR.valrevexDisableText = noEnable
                    FarJvtR.valrevexDisableText = noEnable
                    FarSpeR.valrevexDisableText = noEnable
                    FarVtR.valrevexDisableText = noEnable
                    FarJifPortR.valrevexDisableText = noEnable
                Case 2
                    TieRingQ.valrevexDisableText = noEnable
                    TieNodeQ.valrevexDisableText = noEnable
                    FarJvtQ.valrevexDisableText = noEnable
                    FarSpeQ.valrevexDisableText = noEnable
                    FarVtQ.valrevexDisableText = noEnable
                    FarJifPortQ.valrevexDisableText = noEnable
                Case 3
                    TieRingP.valrevexDisableText = noEnable
                    TieNodeP.valrevexDisableText = noEnable
                    FarJvtP.valrevexDisableText = noEnable
                    FarSpeP.valrevexDisableText = noEnable
                    FarVtP.valrevexDisableText = noEnable
                    FarJifPortP.valrevexDisableText = noEnable
            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".TieCable_TextChanged")
        End Try
    End Sub

#End Region


    ''' <summary>
    ''' A True value selects E1 and False selects T1. The mode is always cached, but it is pushed to
    ''' the screen only for the selected tab: tab 3 refreshes the T1 ports for Index, and tab 1
    ''' updates each enabled cross-connect column.
    ''' </summary>
    Public Sub PdhValueAlert(ByVal sender As ValrevexObjects.valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim useE1 As Boolean
        Try
            useE1 = CBool(Value)
            If useE1 Then
                m_PdhMode = UnitPdhMode.E1
            Else
                m_PdhMode = UnitPdhMode.T1
            End If
            If MainTabControl.SelectedIndex = 3 Then UpdateT1Ports(Index)
            If MainTabControl.SelectedIndex = 1 Then
                For Each xConnect As valrevexCrossConnect In xConnectCols
                    If xConnect.Enabled Then
                        xConnect.UnitMode = m_PdhMode
                        If m_PdhMode = UnitPdhMode.E1 Then
                            ' The row count is the same for every column, so it is reassigned on
                            ' each enabled column. It changes only if at least one column is
                            ' enabled.
                            ColumnChNums.NumberOfRows = NumOfRowsE1
                        Else
                            ColumnChNums.NumberOfRows = NumOfRowsT1
                        End If
                    End If
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PdhValueAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Sends the same Boolean to every enabled cross-connect column, whichever tab is selected.
    ''' Disabled columns keep their previous value.
    ''' </summary>
    Public Sub OnSlotsAssgndAlert(ByVal sender As ValrevexObjects.valrevexAlert, _
                                  ByVal Value As Object, ByVal Index As Integer)
        Try
            For Each xConnect As valrevexCrossConnect In xConnectCols
                If xConnect.Enabled Then
                    xConnect.SlotsAssigned = CBool(Value)
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotsAssgndAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Maps the sender's value tag to a PRBS test mode for column Index: 2 gives NONE, 3 or 4 gives
    ''' All, and any other tag gives Channel. An empty string also gives Channel. A Nothing value
    ''' makes ToString throw, which goes to TransferError.
    ''' </summary>
    Public Sub OnPRBSChanTestAlert(ByVal sender As ValrevexObjects.valrevexAlert, _
                                    ByVal Value As Object, ByVal Index As Integer)
        Dim tag As Integer
        Dim strValue As String
        Try
            strValue = Value.ToString
            If (strValue IsNot Nothing) AndAlso (strValue <> "") Then
                tag = sender.ValueTag(strValue)

                Select Case tag
                    Case 2
                        xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.NONE
                    Case 3, 4
                        xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.All
                    Case Else
                        xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.Channel
                End Select
            Else
                xConnectCols(Index).PrbsTest = valrevexCrossConnect.PrbsTestModes.Channel
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPRBSChanTestAlert")
        End Try
    End Sub

#Region "    Jvt alert handlers"

    ''' <summary>
    ''' Here ch is a zero-based channel index, and ToPort/ToChan are one-based and converted before
    ''' use. For a non-terminated PTM channel, clearing unassigns the partner before this channel,
    ''' and restoring restores this channel before the partner. Example: ToPort 3 and ToChan 5 reach
    ''' xConnectCols(2), channel 4.
    ''' </summary>
    Private Sub PortModeChanged(ByVal port As Integer, ByVal ch As Integer, ByVal clear As Boolean)
        Try
            If port < 0 Or port >= 4 Then Exit Sub ' index out of bounds


            ' The partner's coordinates are taken from cn, which is fetched before any unassign or
            ' restore call.
            Dim cn As PortChannel = xConnectCols(port).Port.Channel(ch)

            If clear Then
                If (cn.Mode = PortChannelMode.Ptm) AndAlso (cn.PtmTerminate = False) Then
                    Dim prt As Integer = cn.ToPort - 1
                    Dim chn As Integer = cn.ToChan - 1
                    ' A partner outside ports 1 to 4, or with ToChan below 1, is skipped, and only
                    ' this channel is changed.
                    If prt >= 0 And prt < 4 And chn >= 0 Then
                        xConnectCols(prt).UnassignChannel(chn)
                    End If
                    xConnectCols(port).UnassignChannel(ch)
                Else
                    xConnectCols(port).UnassignChannel(ch)
                End If
            Else
                xConnectCols(port).RestoreChannel(ch)
                If (cn.Mode = PortChannelMode.Ptm) AndAlso (cn.PtmTerminate = False) Then
                    Dim prt As Integer = cn.ToPort - 1
                    Dim chn As Integer = cn.ToChan - 1
                    If prt >= 0 And prt < 4 And chn >= 0 Then
                        xConnectCols(prt).RestoreChannel(chn)
                    End If
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PortModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Unlike PortModeChanged, ch here is one-based, so it is shown as given and used as Channel(ch
    ''' - 1). The sentence describing the data path is added only for PTM channel A or B on ports 0,
    ''' 2 and 3. Any other port or channel leaves just the "Port x, Ch n" prefix.
    ''' </summary>
    Private Sub PtmHelpChanged(ByVal port As Integer, ByVal ch As Integer)
        Dim helpText As String

        Try
            If port < 0 Or port >= 4 Then Exit Sub ' index out of bounds
            helpText = "Port " & valrevexCrossConnect.GetPortLetter(port) & ", Ch " & ch
            Dim cn As PortChannel = xConnectCols(port).Port.Channel(ch - 1)

            If (cn.PtmChannel = PtmChannels.B) Then
                Select Case port
                    Case 0
                        helpText = helpText & " is receiving data from Port P, Ch " & cn.ToChan & " and sending data to Port Q, Ch " & cn.ToChan & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case 2
                        helpText = helpText & " is receiving data from Port S, Ch " & cn.ToChan & " and sending data to Port P, Ch " & ch & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case 3

                        ' The outgoing channel is found by following cn to its partner and reading
                        ' the partner's ToChan. Example: ToPort 3 and ToChan 7 read
                        ' xConnectCols(2).Port.Channel(6).ToChan. An out-of-range partner leaves
                        ' source at 0.
                        Dim prt As Integer = cn.ToPort - 1
                        Dim chn As Integer = cn.ToChan - 1
                        Dim source As Integer = 0
                        If prt >= 0 And prt < 4 And chn >= 0 Then
                            Dim cnTo As PortChannel = xConnectCols(prt).Port.Channel(chn)
                            source = cnTo.ToChan
                        End If
                        helpText = helpText & " is receiving data from Port Q, Ch " & cn.ToChan & " and sending data to Port S, Ch " & source & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                End Select
            ElseIf (cn.PtmChannel = PtmChannels.A) Then

                Select Case port
                    Case 0
                        helpText = helpText & " is receiving data from Port Q, Ch " & cn.ToChan & " and sending data to Port P, Ch " & cn.ToChan & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case 2
                        ' Same two-hop lookup as the port 3 case for channel B, falling back to 0
                        ' when the partner is out of range.
                        Dim prt As Integer = cn.ToPort - 1
                        Dim chn As Integer = cn.ToChan - 1
                        Dim source As Integer = 0
                        If prt >= 0 And prt < 4 And chn >= 0 Then
                            Dim cnTo As PortChannel = xConnectCols(prt).Port.Channel(chn)
                            source = cnTo.ToChan
                        End If
                        helpText = helpText & " is receiving data from Port P, Ch " & cn.ToChan & " and sending data to Port S, Ch " & source & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                    Case 3
                        helpText = helpText & " is receiving data from Port S, Ch " & cn.ToChan & " and sending data to Port Q, Ch " & ch & ". Used as a Channel " & cn.PtmChannel.ToString & " for an intermediate Data-PTM unit."
                End Select
            End If
            lblHelp.Text = helpText

        Catch ex As Exception
            TransferError(ex, Me.Name & ".PtmHelpChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Caches the assigned state for port Index. The radio buttons are refreshed only when the
    ''' state actually changes and tab 2 is selected.
    ''' </summary>
    Public Sub OnPortAssignedAlert(ByVal sender As ValrevexObjects.valrevexAlert, _
                              ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim portAssigned As Boolean = CBool(Value)
            If m_AssignedPorts(Index) <> portAssigned Then
                m_AssignedPorts(Index) = portAssigned
                If MainTabControl.SelectedIndex = 2 Then
                    RefreshDS0RadioButtons()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnPortAssignedAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Shows each DS0 channel panel according to whether its matching radio button is checked, and
    ''' remembers the last checked index. With no button checked, SelectedCollectionIndex becomes 2.
    ''' Otherwise it becomes TabCount plus the index. Example: TabCount 6 with button 1 checked
    ''' gives 7. DS0Channels must have at least as many entries as DS0PortRadioButtons.
    ''' </summary>
    Private Sub Jvt_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles JvtPortS.CheckedChanged, JvtPortR.CheckedChanged, JvtPortQ.CheckedChanged, JvtPortP.CheckedChanged
        Dim i As Integer
        Dim j As System.Windows.Forms.RadioButton
        Try
            If DS0PortRadioButtons Is Nothing Then Exit Sub
            ' The index is reset before the loop so that a state with no checked button is
            ' detected as -1.
            m_DS0PortCheckedIndex = -1
            For i = 0 To DS0PortRadioButtons.GetUpperBound(0)
                j = DS0PortRadioButtons(i)
                DS0Channels(i).Visible = j.Checked
                If j.Checked Then m_DS0PortCheckedIndex = i
            Next
            If m_DS0PortCheckedIndex < 0 Then
                SelectedCollectionIndex = 2
            Else
                SelectedCollectionIndex = MainTabControl.TabCount + m_DS0PortCheckedIndex
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Jvt_CheckedChanged")
        End Try
    End Sub

#End Region


End Class
#End Region
#End Region
