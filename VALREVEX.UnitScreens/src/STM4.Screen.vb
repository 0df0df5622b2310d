' STM4's members that its New and STM4.StsAndConfigHandlers.vb name and that no file held (the alert handlers New passes
' with AddressOf, the main tab handler, and the handlers of the events no code joined), written as its
' siblings Stm16, OC48, OC12b and OC3cbw have them.
Imports VALREVEX.Service.Data

Partial Public Class STM4
    Inherits UnitBaseControl

    ' NMS mode last reported by the NmsModeSoh alert; 1 until the unit reports another.
    Private m_NmsMode As Integer = 1

#Region "MainTabControl Changed"
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Return
            Dim index As Integer = MainTabControl.SelectedIndex
            Me.Cursor = Cursors.WaitCursor
            Dim t As TabPage = MainTabControl.TabPages.Item(index)
            ' The page is hidden while it is refreshed so it is redrawn once at the end.
            t.Visible = False

            SelectedCollectionIndex = index

            Select Case index
                Case 0 'Main Tab
                    ' The alerts of the main tab only update it while it is shown; opening it
                    ' applies what they stored meanwhile.
                    Me.AllowConfigTwo_CheckedChanged(Nothing, Nothing)
                    UpdateTraceRcv()
                    UpdateSsmRcvLabels()
                    UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                    UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset)
                    UpdateOpticLevelReceivedBackColor()
                    UpdateNmsMode()
            End Select
            t.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub
#End Region

#Region "Line Optic Input Levels"
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> NewValue Then
                m_OpticLevelAlarm = NewValue
                ' The background is redrawn only on tab 0. Opening tab 0 redraws it from the
                ' stored flag.
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub

    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim NewValue As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> NewValue Then
                m_OpticLevelFailAlarm = NewValue
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnOpticLevelFailAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Paints the received optic level by alarm. The fail alarm wins over the plain level alarm.
    ''' </summary>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            If m_OpticLevelFailAlarm Then
                OpticRcvLevel.BackColor = Color.Red
                OpticRcvLevel.ForeColor = Color.Yellow
            Else
                OpticRcvLevel.ForeColor = Color.Black
                If m_OpticLevelAlarm Then
                    OpticRcvLevel.BackColor = Color.Orange
                Else
                    OpticRcvLevel.BackColor = SystemColors.Control
                End If
            End If
        Catch
            OpticRcvLevel.BackColor = SystemColors.Control
            OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    Public Sub OnLineFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As String = Convert.ToString(Value)
            If m_LineFreqStatus <> status Then
                m_LineFreqStatus = status
                If MainTabControl.SelectedIndex = 0 Then UpdateLineFreqBackColor(status, LineOffset)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnLineFreqChanged")
        End Try
    End Sub

    Public Sub OnCompFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As String = Convert.ToString(Value)
            If m_CompFreqStatus <> status Then
                m_CompFreqStatus = status
                If MainTabControl.SelectedIndex = 0 Then UpdateLineFreqBackColor(status, CompOffset)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnCompFreqChanged")
        End Try
    End Sub

    ''' <summary>
    ''' Shared by the line and the companion frequency labels: "Bad" is red on yellow, "Warning"
    ''' red on cornsilk; "LOS", "Missing" and any other status get the neutral colours.
    ''' </summary>
    Private Sub UpdateLineFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status
                Case "LOS", "Missing" : freqLabel.BackColor = SystemColors.Control : freqLabel.ForeColor = Color.Black
                Case "Bad" : freqLabel.BackColor = Color.Red : freqLabel.ForeColor = Color.Yellow
                Case "Warning" : freqLabel.BackColor = Color.Cornsilk : freqLabel.ForeColor = Color.Red
                Case Else : freqLabel.BackColor = SystemColors.Control : freqLabel.ForeColor = Color.Black
            End Select
        Catch
        End Try
    End Sub
#End Region

#Region "NMS mode"
    Public Sub OnNmsModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim mode As Integer = Convert.ToInt32(Value)
            If m_NmsMode <> mode Then
                m_NmsMode = mode
                If MainTabControl.SelectedIndex = 0 Then UpdateNmsMode()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnNmsModeChanged")
        End Try
    End Sub

    ''' <summary>
    ''' As OC3cbw's NmsMode_TextChanged: a local unit, or NMS mode 1, offers the loopback combo;
    ''' a remote unit in another NMS mode shows the loopback read only (LoopbackModePoh). The
    ''' hidden control of the pair is also disabled.
    ''' </summary>
    Private Sub UpdateNmsMode()
        Try
            If m_NmsMode = 1 OrElse UnitIsLocal Then
                LoopbackModePoh.Visible = False : LoopbackModePoh.valrevexDisableText = True
                LoopbackMode.Visible = True : LoopbackMode.valrevexDisableText = False
            Else
                LoopbackModePoh.Visible = True : LoopbackModePoh.valrevexDisableText = False
                LoopbackMode.Visible = False : LoopbackMode.valrevexDisableText = True
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateNmsMode")
        End Try
    End Sub
#End Region

#Region "Receive Trace Behavior"
    Private Sub TraceFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            UpdateTraceRcv()
        Catch
        End Try
    End Sub

    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        Try
            UpdateTraceRcv()
            UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' An empty combo text counts as tag 0. Trace Wanted is editable only for format tag 2. Trace
    ''' Rcv is greyed for format 3 or signal tag 1 to 4.
    ''' </summary>
    Private Sub UpdateTraceRcv()
        Try
            Dim fmt As Short = 0
            If TraceFormat.Text <> "" Then fmt = TraceFormat.ValueTag(TraceFormat.Text)
            Dim stat As Integer = 0
            If SignalStatus.Text <> "" Then stat = SignalStatus.ValueTag(SignalStatus.Text)
            TraceWanted.valrevexDisableText = fmt <> 2
            TraceRcv.valrevexDisableText = (fmt = 3) Or (stat > 0 And stat < 5)
        Catch
        End Try
    End Sub

    Private Sub TraceWanted_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TraceWanted.Validating
        Try
            Dim count As Integer = TraceWanted.Text.Length
            If count >= 15 Then Return
            ' Pads the text with NUL characters to 15 characters. Longer text is not trimmed, and
            ' validation is never cancelled.
            TraceWanted.Text &= New String(ChrW(0), 15 - count)
        Catch
        End Try
    End Sub
#End Region

#Region "SDH SSM SYNC Behavior"
    Private Sub SyncType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            UpdateSsmRcvLabels()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sync tags 0 and 1 grey SsmInternal. Tags 4 to 8 select CBW clocks A to E and show the SSM
    ''' received from that clock, m_SsmRcvArray(tag - 4); e.g. tag 6 shows entry 2, CBW-C.
    ''' </summary>
    Private Sub UpdateSsmRcvLabels()
        Try
            If SyncType Is Nothing Then Exit Sub
            If SyncType.Text = "" Then Exit Sub
            Dim id As Integer = SyncType.ValueTag(SyncType.Text)
            SsmInternal.valrevexDisableText = id < 2
            lblSsmInternal.Enabled = Not SsmInternal.valrevexDisableText
            lblSsmCbwRcv.Enabled = id > 3
            SsmCbwRcv.Enabled = lblSsmCbwRcv.Enabled
            If SsmCbwRcv.Enabled Then
                SsmCbwRcv.Text = m_SsmRcvArray(id - 4)
            Else
                SsmCbwRcv.Text = "-"
            End If
            ' Tag 0 or tags above 8 leave the label texts as they were.
            Select Case id
                Case 1, 2, 3
                    lblClk2kExtStatus.Text = "External 2kHz"
                    lblSsmCbwRcv.Text = "CBW Rcv SSM"
                    lblSsmInternal.Text = "Force Xmt SSM"
                Case 4
                    lblClk2kExtStatus.Text = "External CBW Clk A"
                    lblSsmCbwRcv.Text = "CBW-A Rcv SSM"
                    lblSsmInternal.Text = "Force Rcv SSM"
                Case 5
                    lblClk2kExtStatus.Text = "External CBW Clk B"
                    lblSsmCbwRcv.Text = "CBW-B Rcv SSM"
                    lblSsmInternal.Text = "Force Rcv SSM"
                Case 6
                    lblClk2kExtStatus.Text = "External CBW Clk C"
                    lblSsmCbwRcv.Text = "CBW-C Rcv SSM"
                    lblSsmInternal.Text = "Force Rcv SSM"
                Case 7
                    lblClk2kExtStatus.Text = "External CBW Clk D"
                    lblSsmCbwRcv.Text = "CBW-D Rcv SSM"
                    lblSsmInternal.Text = "Force Rcv SSM"
                Case 8
                    lblClk2kExtStatus.Text = "External CBW Clk E"
                    lblSsmCbwRcv.Text = "CBW-E Rcv SSM"
                    lblSsmInternal.Text = "Force Rcv SSM"
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSsmRcvLabels")
        End Try
    End Sub

    Public Sub OnSsmRcvAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim buf As String = Convert.ToString(Value)
            ' Index is the CBW position 0-4 (A-E), the entry UpdateSsmRcvLabels reads with tag - 4.
            If m_SsmRcvArray(Index) <> buf Then
                m_SsmRcvArray(Index) = buf
                If MainTabControl.SelectedIndex = 0 Then UpdateSsmRcvLabels()
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSsmRcvAlert")
        End Try
    End Sub
#End Region

End Class
