' Keeps the Stm16 screen's controls in step with status and configuration values. Alert callbacks
' cache the incoming value in an m_ field and redraw only when it changes. TextChanged handlers
' turn a control's selected text into a number through ValueTag and set valrevexDisableText,
' Visible or Enabled on the controls that depend on it. Some updates chain: UpdateTug3StatusView
' sets a path label's flag and then calls StsPath_TextChanged, which sets that path's counters.
' The backup config tab is added to or removed from MainTabControl according to m_BackupAllowed
' and m_AllowConfigTwo, and errors are either swallowed or passed to TransferError so the screen
' keeps running.
Imports VALREVEX.VALREVEX.ValrevexBaseControl
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports System.Runtime.CompilerServices
Imports VALREVEX.Service.Extensions

Partial Public Class Stm16

    ''' <summary>
    ''' Colours the received optic level from two alarm flags, and the fail alarm wins over the
    ''' plain alarm. For example, both flags set gives yellow on red, and only m_OpticLevelAlarm
    ''' gives black on orange. Any exception falls back to the default control colours.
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

    ''' <summary>
    ''' Value is cast to String, and m_LineFreqStatus holds the last status, so a repeated alert
    ''' with the same value does nothing. The label is recoloured only while the first tab is
    ''' selected. A change that arrives on another tab updates the cache but leaves LineOffset's
    ''' colour as it was. A failed cast goes to TransferError.
    ''' </summary>
    Public Sub OnLineFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As String = CType(Value, String)
            If (m_LineFreqStatus <> status) Then
                m_LineFreqStatus = status
                If MainTabControl.SelectedIndex = 0 Then UpdateLineFreqBackColor(status, LineOffset)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnLineFreqStatus")
        End Try
    End Sub
    ''' <summary>
    ''' Maps a status string to the label's colours: "Bad" gives yellow on red and "Warning" gives
    ''' red on cornsilk. "LOS", "Missing" and any text not listed reset the label to the default
    ''' control colour with black text. Errors are ignored.
    ''' </summary>
    Private Sub UpdateLineFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status
                Case Is = "LOS", "Missing"
                    freqLabel.BackColor = Color.FromKnownColor(KnownColor.Control)
                    freqLabel.ForeColor = Color.Black

                Case Is = "Bad"
                    freqLabel.BackColor = Color.Red
                    freqLabel.ForeColor = Color.Yellow

                Case Is = "Warning"
                    freqLabel.BackColor = Color.Cornsilk
                    freqLabel.ForeColor = Color.Red
                Case Else
                    freqLabel.BackColor = Color.FromKnownColor(KnownColor.Control)
                    freqLabel.ForeColor = Color.Black
            End Select
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Works like OnLineFreqChanged, but it has its own cache, m_CompFreqStatus, and colours
    ''' CompOffset, so the two statuses are tracked on their own.
    ''' </summary>
    Public Sub OnCompFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As String = CType(Value, String)
            If (m_CompFreqStatus <> status) Then
                m_CompFreqStatus = status
                If MainTabControl.SelectedIndex = 0 Then UpdateLineFreqBackColor(status, CompOffset)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnCompFreqStatus")
        End Try
    End Sub

    ''' <summary>
    ''' A new trace format changes which trace fields are usable, so UpdateTraceRcv runs again.
    ''' </summary>
    Private Sub TraceFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            UpdateTraceRcv()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Signal status drives both the trace fields and the optic level colours, so both are
    ''' refreshed.
    ''' </summary>
    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        Try
            UpdateTraceRcv()
            UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Derives two tags from TraceFormat and SignalStatus. Empty text leaves a tag at 0, which
    ''' counts as neutral below.
    ''' </summary>
    Private Sub UpdateTraceRcv()
        Try
            Dim fmt As Short = 0
            If TraceFormat.Text <> "" Then
                fmt = TraceFormat.ValueTag(TraceFormat.Text)
            End If
            Dim ssm As Integer = 0
            If SignalStatus.Text <> "" Then
                ssm = SignalStatus.ValueTag(SignalStatus.Text)
            End If
            ' TraceWanted stays enabled only when the format tag is 2. TraceRcv is disabled when
            ' the format tag is 3 or the signal tag is from 1 to 4. For example, format 2 with
            ' signal 5 leaves both enabled, while format 1 with signal 3 disables both.
            TraceWanted.valrevexDisableText = (fmt <> 2)
            TraceRcv.valrevexDisableText = (fmt = 3) Or ((ssm > 0) And (ssm < 5))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sync type decides which SSM controls apply and how they are labelled.
    ''' </summary>
    Private Sub SyncType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            UpdateSsmRcvLabels()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Nothing changes when SyncType is missing or empty. SsmInternal is disabled for tags below 2,
    ''' and the CBW receive label and field are enabled only for tags above 3. For example, tag 1
    ''' disables both, tag 3 enables only SsmInternal, and tag 5 enables both.
    ''' </summary>
    Private Sub UpdateSsmRcvLabels()
        Try
            If SyncType IsNot Nothing Then
                If SyncType.Text <> "" Then
                    Dim timRef As Integer = SyncType.ValueTag(SyncType.Text)
                    SsmInternal.valrevexDisableText = timRef < 2
                    ' Each of these pairs reads the value set just before it: the label follows
                    ' SsmInternal's flag, and then SsmCbwRcv follows the label. Reordering these
                    ' lines would copy stale state.
                    lblSsmInternal.Enabled = Not SsmInternal.valrevexDisableText
                    lblSsmCbwRcv.Enabled = (timRef > 3)
                    SsmCbwRcv.valrevexDisableText = Not lblSsmCbwRcv.Enabled
                    ' Tags 1 to 3 share one set of texts, and tags 4 to 8 each name their own CBW
                    ' clock letter. A tag outside 1 to 8 matches no Case and keeps the previous
                    ' texts.
                    Select Case timRef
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
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateSsmRcvLabels")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the help text, and any failure is ignored.
    ''' </summary>
    Private Sub SsmCbwRcv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the SsmInternal list each time it opens, filtering the datapoint's allowed values
    ''' against SyncType and TreatSsm0AsDus. The early exits happen before Items.Clear, so in those
    ''' cases the list keeps its earlier contents.
    ''' </summary>
    Private Sub SsmInternal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmInternal.DropDown
        If Unit Is Nothing Then Exit Sub
        Try
            ' valrevexGrpIndex is 1-based here. It is shifted by one for DatapointByName, and 0 or
            ' less means there is no group.
            If SsmInternal.valrevexGrpIndex <= 0 Then Exit Sub
            If SsmInternal.valrevexDisableText Then Exit Sub
            If SyncType.Text = "" Then Exit Sub

            Dim dp As IDatapoint = Unit.DatapointByName(SsmInternal.valrevexGrpIndex - 1, SsmInternal.valrevexDpName)
            ' The list is cleared before the datapoint check, so a missing datapoint or missing
            ' allowed values leaves the list empty.
            SsmInternal.Items.Clear()
            If dp IsNot Nothing Then
                Dim av As Array = dp.AllowedValues
                If av IsNot Nothing Then
                    Dim timRef As Integer = SyncType.ValueTag(SyncType.Text)
                    Dim i As Integer
                    For i = 0 To av.Length - 1
                        ' Each allowed value is mapped to its tag. Tags 92 to 97 are each kept
                        ' only for sync tags 3 to 8 in turn, and tag 99 only for sync tag 2. Tags
                        ' 10 and 20 exclude each other according to TreatSsm0AsDus, and every
                        ' other tag is always listed. For example, sync tag 4 with the box cleared
                        ' lists 93, 10 and every other tag, and drops 92, 94 to 97, 99 and 20.
                        Dim ssm As Integer = dp.ValueTag(Convert.ToString(av.GetValue(i)))
                        Select Case ssm
                            Case 92
                                If timRef = 3 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 93
                                If timRef = 4 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 94
                                If timRef = 5 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 95
                                If timRef = 6 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 96
                                If timRef = 7 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 97
                                If timRef = 8 Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 99
                                If (timRef = 2) Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 10
                                If Not TreatSsm0AsDus.Checked Then SsmInternal.Items.Add(av.GetValue(i))
                            Case 20
                                If TreatSsm0AsDus.Checked Then SsmInternal.Items.Add(av.GetValue(i))
                            Case Else
                                SsmInternal.Items.Add(av.GetValue(i))
                        End Select
                    Next
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".DropDown")
        End Try

    End Sub
    ''' <summary>
    ''' For path index 0 to 15, disables that path's label when its m_Vc4Type entry is above 1.
    ''' Within each group of four (0 to 3, 4 to 7, 8 to 11, 12 to 15), the three later labels are
    ''' also disabled when the group's first entry is above 2. For example, m_Vc4Type(4) = 3
    ''' disables Sts5 to Sts8, while 2 disables only Sts5.
    ''' </summary>
    Private Sub UpdateTug3StatusView(ByVal index As Integer)
        Try
            Dim disbaleText As Boolean = m_Vc4Type(index) > 1
            Select Case index
                Case 0
                    Sts1.valrevexDisableText = disbaleText
                    ' StsPath_TextChanged is called directly so the path's counters follow the new
                    ' flag even when the label's text does not change.
                    StsPath_TextChanged(Sts1, Nothing)
                Case 1
                    Sts2.valrevexDisableText = disbaleText Or (m_Vc4Type(0) > 2)
                    StsPath_TextChanged(Sts2, Nothing)
                Case 2
                    Sts3.valrevexDisableText = disbaleText Or (m_Vc4Type(0) > 2)
                    StsPath_TextChanged(Sts3, Nothing)
                Case 3
                    Sts4.valrevexDisableText = disbaleText Or (m_Vc4Type(0) > 2)
                    StsPath_TextChanged(Sts4, Nothing)
                Case 4
                    Sts5.valrevexDisableText = disbaleText
                    StsPath_TextChanged(Sts5, Nothing)
                Case 5
                    Sts6.valrevexDisableText = disbaleText Or (m_Vc4Type(4) > 2)
                    StsPath_TextChanged(Sts6, Nothing)
                Case 6
                    Sts7.valrevexDisableText = disbaleText Or (m_Vc4Type(4) > 2)
                    StsPath_TextChanged(Sts7, Nothing)
                Case 7
                    Sts8.valrevexDisableText = disbaleText Or (m_Vc4Type(4) > 2)
                    StsPath_TextChanged(Sts8, Nothing)
                Case 8
                    Sts9.valrevexDisableText = disbaleText
                    StsPath_TextChanged(Sts9, Nothing)
                Case 9
                    Sts10.valrevexDisableText = disbaleText Or (m_Vc4Type(8) > 2)
                    StsPath_TextChanged(Sts10, Nothing)
                Case 10
                    Sts11.valrevexDisableText = disbaleText Or (m_Vc4Type(8) > 2)
                    StsPath_TextChanged(Sts11, Nothing)
                Case 11
                    Sts12.valrevexDisableText = disbaleText Or (m_Vc4Type(8) > 2)
                    StsPath_TextChanged(Sts12, Nothing)
                Case 12
                    Sts13.valrevexDisableText = disbaleText
                    StsPath_TextChanged(Sts13, Nothing)
                Case 13
                    Sts14.valrevexDisableText = disbaleText Or (m_Vc4Type(12) > 2)
                    StsPath_TextChanged(Sts14, Nothing)
                Case 14
                    Sts15.valrevexDisableText = disbaleText Or (m_Vc4Type(12) > 2)
                    StsPath_TextChanged(Sts15, Nothing)
                Case 15
                    Sts16.valrevexDisableText = disbaleText Or (m_Vc4Type(12) > 2)
                    StsPath_TextChanged(Sts16, Nothing)

            End Select
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' The section counters are disabled when the section tag is 3 or 4. Empty text leaves them
    ''' unchanged.
    ''' </summary>
    Private Sub StsSection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If StsSection.Text <> "" Then
                Dim ss As Short = StsSection.ValueTag(StsSection.Text)
                BerS.valrevexDisableText = (ss = 3 Or ss = 4)
                CvS.valrevexDisableText = (ss = 3 Or ss = 4)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The line counters and far-end line counters are disabled together, and only for tag 4. Empty
    ''' text leaves them unchanged.
    ''' </summary>
    Private Sub StsLine_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If StsLine.Text <> "" Then
                Dim sline As Short = StsLine.ValueTag(StsLine.Text)
                BerL.valrevexDisableText = (sline = 4)
                CvL.valrevexDisableText = (sline = 4)
                BerLfe.valrevexDisableText = (sline = 4)
                CvLfe.valrevexDisableText = (sline = 4)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The sender must be a valrevexLabel. Any other sender fails the conversion, and the exception
    ''' is swallowed. The label's valrevexDpArrayIndex (0 to 15) picks which path's counters are
    ''' updated.
    ''' </summary>
    Private Sub StsPath_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1.TextChanged, Sts2.TextChanged, Sts3.TextChanged, Sts4.TextChanged, Sts5.TextChanged, Sts6.TextChanged, Sts7.TextChanged, Sts8.TextChanged, Sts9.TextChanged, Sts10.TextChanged, Sts11.TextChanged, Sts12.TextChanged, Sts13.TextChanged, Sts14.TextChanged, Sts15.TextChanged, Sts16.TextChanged
        Try
            Dim enbl As Boolean
            Dim vcDisable As Boolean
            Dim sts As valrevexLabel = sender
            vcDisable = sts.valrevexDisableText

            ' Both flags feed valrevexDisableText, so True disables, whatever the name enbl
            ' suggests. When the label itself is disabled, both start True and all six counters of
            ' the path are disabled.
            enbl = vcDisable
            If (Not vcDisable) Then
                ' When the label is enabled, empty text leaves both flags False and enables
                ' everything. Otherwise tag 4 or 7 disables the near-end BER and CV, and any tag
                ' above 0 disables the far-end pair. For example, tag 4 disables all four, tag 1
                ' disables only the far-end pair, and tag 0 disables none.
                If sts.Text <> "" Then
                    Dim stsValue As Integer = sts.ValueTag(sts.Text)

                    vcDisable = ((stsValue = 4) Or (stsValue = 7))
                    enbl = (stsValue > 0)
                End If
            End If
            ' The label's valrevexDpArrayIndex, not the label's name, picks the counter set. ES
            ' and SES always follow only the label's own disable flag.
            Select Case sts.valrevexDpArrayIndex
                Case 0
                    BerP1.valrevexDisableText = vcDisable
                    CvP1.valrevexDisableText = vcDisable
                    BerPfe1.valrevexDisableText = enbl
                    CvPfe1.valrevexDisableText = enbl
                    EsP1.valrevexDisableText = sts.valrevexDisableText
                    SesP1.valrevexDisableText = sts.valrevexDisableText
                Case 1
                    BerP2.valrevexDisableText = vcDisable
                    CvP2.valrevexDisableText = vcDisable
                    BerPfe2.valrevexDisableText = enbl
                    CvPfe2.valrevexDisableText = enbl
                    EsP2.valrevexDisableText = sts.valrevexDisableText
                    SesP2.valrevexDisableText = sts.valrevexDisableText
                Case 2
                    BerP3.valrevexDisableText = vcDisable
                    CvP3.valrevexDisableText = vcDisable
                    BerPfe3.valrevexDisableText = enbl
                    CvPfe3.valrevexDisableText = enbl
                    EsP3.valrevexDisableText = sts.valrevexDisableText
                    SesP3.valrevexDisableText = sts.valrevexDisableText
                Case 3
                    BerP4.valrevexDisableText = vcDisable
                    CvP4.valrevexDisableText = vcDisable
                    BerPfe4.valrevexDisableText = enbl
                    CvPfe4.valrevexDisableText = enbl
                    EsP4.valrevexDisableText = sts.valrevexDisableText
                    SesP4.valrevexDisableText = sts.valrevexDisableText
                Case 4
                    BerP5.valrevexDisableText = vcDisable
                    CvP5.valrevexDisableText = vcDisable
                    BerPfe5.valrevexDisableText = enbl
                    CvPfe5.valrevexDisableText = enbl
                    EsP5.valrevexDisableText = sts.valrevexDisableText
                    SesP5.valrevexDisableText = sts.valrevexDisableText
                Case 5
                    BerP6.valrevexDisableText = vcDisable
                    CvP6.valrevexDisableText = vcDisable
                    BerPfe6.valrevexDisableText = enbl
                    CvPfe6.valrevexDisableText = enbl
                    EsP6.valrevexDisableText = sts.valrevexDisableText
                    SesP6.valrevexDisableText = sts.valrevexDisableText
                Case 6
                    BerP7.valrevexDisableText = vcDisable
                    CvP7.valrevexDisableText = vcDisable
                    BerPfe7.valrevexDisableText = enbl
                    CvPfe7.valrevexDisableText = enbl
                    EsP7.valrevexDisableText = sts.valrevexDisableText
                    SesP7.valrevexDisableText = sts.valrevexDisableText
                Case 7
                    BerP8.valrevexDisableText = vcDisable
                    CvP8.valrevexDisableText = vcDisable
                    BerPfe8.valrevexDisableText = enbl
                    CvPfe8.valrevexDisableText = enbl
                    EsP8.valrevexDisableText = sts.valrevexDisableText
                    SesP8.valrevexDisableText = sts.valrevexDisableText
                Case 8
                    BerP9.valrevexDisableText = vcDisable
                    CvP9.valrevexDisableText = vcDisable
                    BerPfe9.valrevexDisableText = enbl
                    CvPfe9.valrevexDisableText = enbl
                    EsP9.valrevexDisableText = sts.valrevexDisableText
                    SesP9.valrevexDisableText = sts.valrevexDisableText
                Case 9
                    BerP10.valrevexDisableText = vcDisable
                    CvP10.valrevexDisableText = vcDisable
                    BerPfe10.valrevexDisableText = enbl
                    CvPfe10.valrevexDisableText = enbl
                    EsP10.valrevexDisableText = sts.valrevexDisableText
                    SesP10.valrevexDisableText = sts.valrevexDisableText
                Case 10
                    BerP11.valrevexDisableText = vcDisable
                    CvP11.valrevexDisableText = vcDisable
                    BerPfe11.valrevexDisableText = enbl
                    CvPfe11.valrevexDisableText = enbl
                    EsP11.valrevexDisableText = sts.valrevexDisableText
                    SesP11.valrevexDisableText = sts.valrevexDisableText
                Case 11
                    BerP12.valrevexDisableText = vcDisable
                    CvP12.valrevexDisableText = vcDisable
                    BerPfe12.valrevexDisableText = enbl
                    CvPfe12.valrevexDisableText = enbl
                    EsP12.valrevexDisableText = sts.valrevexDisableText
                    SesP12.valrevexDisableText = sts.valrevexDisableText
                Case 12
                    BerP13.valrevexDisableText = vcDisable
                    CvP13.valrevexDisableText = vcDisable
                    BerPfe13.valrevexDisableText = enbl
                    CvPfe13.valrevexDisableText = enbl
                    EsP13.valrevexDisableText = sts.valrevexDisableText
                    SesP13.valrevexDisableText = sts.valrevexDisableText
                Case 13
                    BerP14.valrevexDisableText = vcDisable
                    CvP14.valrevexDisableText = vcDisable
                    BerPfe14.valrevexDisableText = enbl
                    CvPfe14.valrevexDisableText = enbl
                    EsP14.valrevexDisableText = sts.valrevexDisableText
                    SesP14.valrevexDisableText = sts.valrevexDisableText
                Case 14
                    BerP15.valrevexDisableText = vcDisable
                    CvP15.valrevexDisableText = vcDisable
                    BerPfe15.valrevexDisableText = enbl
                    CvPfe15.valrevexDisableText = enbl
                    EsP15.valrevexDisableText = sts.valrevexDisableText
                    SesP15.valrevexDisableText = sts.valrevexDisableText
                Case 15
                    BerP16.valrevexDisableText = vcDisable
                    CvP16.valrevexDisableText = vcDisable
                    BerPfe16.valrevexDisableText = enbl
                    CvPfe16.valrevexDisableText = enbl
                    EsP16.valrevexDisableText = sts.valrevexDisableText
                    SesP16.valrevexDisableText = sts.valrevexDisableText
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Removes TabConfig only when more than eight pages exist. The SelectedIndexChanged handler is
    ''' detached around the removal, so the page switch caused by removing is not handled. The
    ''' previous index is then restored with the handler attached. If the removed tab at index 8 was
    ''' selected, the first tab is selected instead. SetCollectionEnblState(8, False) matches the
    ''' True call made when the tab is added.
    ''' </summary>
    Private Sub RemoveBackupTab()
        Try
            If MainTabControl.TabPages.Count > 8 Then
                Dim index As Integer = MainTabControl.SelectedIndex
                RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                MainTabControl.TabPages.Remove(TabConfig)
                SetCollectionEnblState(8, False)
                AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                MainTabControl.SelectedIndex = index
                If index = 8 Then
                    MainTabControl.SelectedIndex = 0
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "RemoveBackupTab")
        End Try
    End Sub
    ''' <summary>
    ''' The config tab is shown only when both m_BackupAllowed and m_AllowConfigTwo are set. The
    ''' Count &lt; 9 guard stops the tab from being added twice. Add appends it at the end, so with
    ''' eight pages before it the tab lands at index 8, the index that RemoveBackupTab checks.
    ''' </summary>
    Private Sub UpdateBackupConfigTab()
        Try
            If Not m_BackupAllowed Then
                RemoveBackupTab()
            ElseIf Not m_AllowConfigTwo Then
                RemoveBackupTab()
            Else
                If MainTabControl.TabPages.Count < 9 Then
                    SetCollectionEnblState(8, True)
                    MainTabControl.TabPages.Add(TabConfig)
                End If
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateBackupConfigTab")
        End Try
    End Sub
    ''' <summary>
    ''' Without backup, the flag is forced False and the tab is not touched. With backup, only a
    ''' real change of the CBool value redraws the tab. A value that cannot be converted goes to
    ''' TransferError.
    ''' </summary>
    Public Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If m_BackupAllowed Then
                Dim allow As Boolean = CBool(Value)
                If m_AllowConfigTwo <> allow Then
                    m_AllowConfigTwo = allow
                    UpdateBackupConfigTab()
                End If
            Else
                m_AllowConfigTwo = False
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Captions the config tab with the active config number, so Value 2 gives "Config 2". Nothing
    ''' is done when backup is not allowed or the tab is missing.
    ''' </summary>
    Private Sub OnActiveConfigChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If m_BackupAllowed AndAlso TabConfig IsNot Nothing Then
                Dim number As String = Convert.ToString(Value)
                TabConfig.Text = "Config " & number
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnActiveConfigChanged")
        End Try
    End Sub
    ''' <summary>
    ''' With backup allowed, the checkbox shows exactly one of ActiveConfigR and ActiveConfig, and
    ''' the hidden one is also disabled. Without backup, ActiveConfigR is shown disabled and the box
    ''' is forced off. The handler is detached while the box is cleared so that the change does not
    ''' call this method again.
    ''' </summary>
    Private Sub AllowConfigTwo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_BackupAllowed Then
                ActiveConfigR.Visible = Not AllowConfigTwo.Checked
                ActiveConfigR.valrevexDisableText = AllowConfigTwo.Checked
                ActiveConfig.Visible = AllowConfigTwo.Checked
                ActiveConfig.valrevexDisableText = Not AllowConfigTwo.Checked
            Else
                ActiveConfigR.Visible = True
                ActiveConfigR.valrevexDisableText = True
                ActiveConfig.Visible = False
                ActiveConfig.valrevexDisableText = True
                If AllowConfigTwo.Checked Then
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AllowConfigTwo_CheckedChanged")
        End Try
    End Sub
    ''' <summary>
    ''' Only records that a value was pasted into ActiveConfig; the flag is not cleared here.
    ''' </summary>
    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        Try
            m_ActiveConfigPasted = True
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Nothing happens without a unit or with empty status text. In every branch below, exactly one
    ''' of Reboot1 and BootPackage1 is visible.
    ''' </summary>
    Private Sub Package1Status_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Package1Status.TextChanged
        Try
            If Unit Is Nothing Then Exit Sub
            If Package1Status Is Nothing Then Exit Sub
            If Package1Status.Text = "" Then Exit Sub
            Dim var As Integer = Package1Status.ValueTag(Package1Status.Text)
            ' Tags above 2 disable the version and CRC fields. For example, tag 3 disables them
            ' and tag 2 leaves them enabled.
            Dim disable As Boolean = (var > 2)
            Package1Version.valrevexDisableText = disable
            Package1CRC1.valrevexDisableText = disable
            Package1CRC2.valrevexDisableText = disable
            Package1CRC3.valrevexDisableText = disable

            ' Tag 1 shows an enabled Reboot and hides Boot, whatever the version.
            If var = 1 Then
                Reboot1.Visible = True
                Reboot1.valrevexDisableText = False
                BootPackage1.Visible = False
                BootPackage1.valrevexDisableText = True
            Else
                ' This comes down to version < 1, or version 1 with sub-version < 98. For
                ' example, 1.97 hides Boot and shows a greyed Reboot, while 1.98 shows Boot.
                If (m_Package2Version < 1) OrElse (m_Package2Version = 1 And m_Package2SubVersion < 98) Then
                    BootPackage1.Visible = False
                    BootPackage1.valrevexDisableText = True
                    Reboot1.Visible = True
                    Reboot1.valrevexDisableText = True
                Else
                    ' In the newer case Boot takes the same disable flag as the version and CRC
                    ' fields. So tag 2 shows an enabled Boot, and tag 3 shows a disabled one.
                    Reboot1.Visible = False
                    Reboot1.valrevexDisableText = True

                    BootPackage1.Visible = True
                    BootPackage1.valrevexDisableText = disable
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".PackageStatus_TextChanged")
        End Try
    End Sub

End Class
