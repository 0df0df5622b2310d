Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

' STM1cbw's code, which no file held (its Sub New names these members): written as its SONET twin OC3cbw
' does the same things, with the SSM handling of its CBW siblings OC12b and Stm16 (SsmCbwRcv, SsmRcv per
' CBW clock) and STM1's TIF rate handling.
Partial Public Class STM1cbw : Inherits UnitBaseControl

#Region " Base "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As IUnit)
            Try
                'Hide Contents
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."

                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                m_LineFreqStatus = ""
                m_CompFreqStatus = ""
                m_ActiveConfigPasted = False

                If value IsNot Nothing Then
                    m_Local = value.IsLocal()
                    m_FlashVersion = value.Version
                    UpdateLinkModeDp(False)
                    m_BackupAllowed = H7System.BackupAllowed
                End If
                ' Backup configuration needs both the system permission and a flash version
                ' above 1.
                If (Not m_BackupAllowed) OrElse (m_FlashVersion <= 1) Then
                    ActiveConfigR.Visible = True  ' Empty Label
                    ActiveConfig.Visible = False  ' DropDownList control
                    m_AllowConfigTwo = False
                    ActiveConfigR.Text = ""
                    BackupTabs.Enabled = False
                Else
                    BackupTabs.Enabled = True
                    ActiveConfig.Enabled = True
                    ActiveConfigR.Enabled = True
                    lblActiveConfig.Enabled = True
                    AllowConfigTwo.Enabled = True
                End If

                MyBase.Unit = value

                If value Is Nothing Then Return

                If (Not m_BackupAllowed) OrElse (m_FlashVersion <= 1) Then
                    RemoveBackupTab()
                    ActiveConfig.Enabled = False
                    ActiveConfigR.Enabled = False
                    ActiveConfigR.Text = ""
                    lblActiveConfig.Enabled = False
                    AllowConfigTwo.Enabled = False
                End If

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            ' ActiveConfig is moved so that it loads before the slots it switches.
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortUndo(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Dim i, j, k As Integer
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            j = Unit.DatapointIndexByName(0, "ActiveConfig")

            If AllowConfigTwo.Checked Then
                k = IndicesArray.GetUpperBound(0)
                For i = IndicesArray.GetLowerBound(0) To k - 1
                    If CInt(IndicesArray.GetValue(i, 2)) = j Then
                        ' A pasted ActiveConfig goes first, else to the last row.
                        If m_ActiveConfigPasted Then
                            SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Else
                            SwapValues(i, IndicesArray.GetUpperBound(0), IndicesArray, ValuesArray)
                        End If
                        Exit For
                    End If
                    k -= 1
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    Private Sub SortUndo(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Dim i, j, k As Integer
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            j = Unit.DatapointIndexByName(0, "ActiveConfig")

            If AllowConfigTwo.Checked Then
                k = IndicesArray.GetUpperBound(0)
                For i = IndicesArray.GetLowerBound(0) To k
                    If CInt(IndicesArray.GetValue(i, 2)) = j Then
                        SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Exit For
                    End If
                    k -= 1
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>Swaps whole rows: the four index columns of rows i and j and their values.</summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim o As Object
        For c As Integer = 0 To 3
            o = IndicesArray.GetValue(j, c)
            IndicesArray.SetValue(IndicesArray.GetValue(i, c), j, c)
            IndicesArray.SetValue(o, i, c)
        Next
        o = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(o, i)
    End Sub

    Protected Overrides Sub Awake()
        Try
            MyBase.Awake()
            If (Not m_BackupAllowed) OrElse (m_FlashVersion <= 1) Then
                ActiveConfig.Enabled = False
                ActiveConfigR.Enabled = False
                ActiveConfigR.Text = ""
                lblActiveConfig.Enabled = False
                AllowConfigTwo.Enabled = False
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Awake")
        End Try
    End Sub

    Protected Overrides Sub Sleep()
        Try
            MyBase.Sleep()
            m_ActiveConfigPasted = False
        Catch
        End Try
    End Sub

    <CLSCompliant(False)> _
    Protected Overrides Sub ConfigureDone(ByVal Result As ConfigureResult)
        Try
            m_ActiveConfigPasted = False
            MyBase.ConfigureDone(Result)
        Catch
        End Try
    End Sub

    Protected Overrides Sub Cancel()
        Try
            m_ActiveConfigPasted = False
            MyBase.Cancel()
        Catch
        End Try
    End Sub

#End Region

#Region " MainTabControl "

    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If Unit Is Nothing Then Exit Sub
            Dim ix As Int32 = MainTabControl.SelectedIndex
            Dim CurrentTab As TabPage
            Cursor = Cursors.WaitCursor
            CurrentTab = MainTabControl.TabPages(ix)
            CurrentTab.Visible = False
            SelectedCollectionIndex = ix
            If (Not m_BackupAllowed) OrElse (m_FlashVersion <= 1) Then
                ActiveConfigR.Text = ""
                ActiveConfig.Enabled = False
                ActiveConfigR.Enabled = False
                lblActiveConfig.Enabled = False
                AllowConfigTwo.Enabled = False
            End If
            ' The alert handlers skip the colours while another tab is shown, so they are
            ' rebuilt here from the stored state.
            If ix = 0 Then
                If m_BackupAllowed Then AllowConfigTwo_CheckedChanged(Nothing, Nothing)
                UpdateTraceRcv()
                UpdateSsmRcvLabels()
                UpdateOpticLevelReceivedBackColor()
                UpdateFreqBackColor(m_LineFreqStatus, Me.LineOffset)
                UpdateFreqBackColor(m_CompFreqStatus, Me.CompOffset)
            End If
            CurrentTab.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            TransferError(ex, Me.Name & ".MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

#End Region

#Region " DataPoint Action "

    Public Sub OnLineFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim s As String = CStr(Value)
            If m_LineFreqStatus = s Then Exit Sub
            m_LineFreqStatus = s
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub
            UpdateFreqBackColor(m_LineFreqStatus, Me.LineOffset)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnLineFreqStatus")
        End Try
    End Sub

    Public Sub OnCompFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim s As String = CStr(Value)
            If m_CompFreqStatus = s Then Exit Sub
            m_CompFreqStatus = s
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub
            UpdateFreqBackColor(m_CompFreqStatus, Me.CompOffset)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnCompFreqStatus")
        End Try
    End Sub

    Public Sub OnFirmwareVerAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim V As Integer = CInt(Value)
            If V = m_FlashVersion Then Exit Sub
            m_FlashVersion = V
            UpdateBackupConfigTab()
            UpdateLinkModeDp(True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnFirmwareVerAlert")
        End Try
    End Sub

    Public Sub OnSfpOptionAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim V As Integer = CInt(Value)
            If V = m_SfpOption Then Exit Sub
            m_SfpOption = V
            UpdateLinkModeDp(True)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSfpOptionAlert")
        End Try
    End Sub

    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bv As Boolean = CBool(Value)
            If m_OpticLevelAlarm = bv Then Exit Sub
            m_OpticLevelAlarm = bv
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub
            UpdateOpticLevelReceivedBackColor()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub

    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bv As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm = bv Then Exit Sub
            m_OpticLevelFailAlarm = bv
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub
            UpdateOpticLevelReceivedBackColor()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelFailAlert")
        End Try
    End Sub

    ''' <summary>Index is the CBW clock, 0 and 1 (A and B), read by UpdateSsmRcvLabels with tag - 4.</summary>
    Public Sub OnSsmRcvAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim buf As String = Convert.ToString(Value)
            If m_SsmRcvArray(Index) <> buf Then
                m_SsmRcvArray(Index) = buf
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateSsmRcvLabels()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSsmRcvAlert")
        End Try
    End Sub

    ''' <summary>
    ''' Local units always show LoopbackMode. Remote units show the POH variant unless the NMS
    ''' mode tag is 1; the hidden control is also disabled, so only one of the pair is active.
    ''' </summary>
    Public Sub OnNmsModeChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bStsMode As Boolean = (sender.ValueTag(Value) = 1)
            If bStsMode OrElse m_Local Then
                LoopbackModePoh.Visible = False : LoopbackModePoh.valrevexDisableText = True
                LoopbackMode.Visible = True : LoopbackMode.valrevexDisableText = False
            Else
                LoopbackModePoh.Visible = True : LoopbackModePoh.valrevexDisableText = False
                LoopbackMode.Visible = False : LoopbackMode.valrevexDisableText = True
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnNmsModeChanged")
        End Try
    End Sub

    Public Sub OnAllowConfigTwoAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Dim newState As Boolean
        Try
            ' Alerts are ignored while backup is not allowed.
            If Not m_BackupAllowed Then Exit Sub
            newState = CBool(Value)
            If m_AllowConfigTwo <> newState Then
                m_AllowConfigTwo = newState
                UpdateBackupConfigTab()
            End If
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnAllowConfigTwoAlert")
        End Try
    End Sub

    Private Sub OnActiveConfigChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            If Me.m_BackupAllowed = False OrElse m_FlashVersion <= 1 Then Exit Sub
            If Me.TabConfig Is Nothing Then Exit Sub
            Me.TabConfig.Text = "Config " & Convert.ToString(Value)
        Catch ex As System.Exception
            Me.TransferError(ex, Me.Name & ".OnActiveConfigChanged")
        End Try
    End Sub

#End Region

#Region " Local UI Control Effects "

    Private Sub TraceFormat_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TraceFormat.SelectedIndexChanged
        Try
            If (TraceFormat.Text = "") = False Then
                Dim iTraceFormat As Short = TraceFormat.ValueTag(TraceFormat.Text)
                ' Tag 3 disables the transmitted trace, and the wanted trace is enabled only
                ' for tag 2.
                TraceXmt.valrevexDisableText = (iTraceFormat = 3)
                TraceWanted.valrevexDisableText = (Not iTraceFormat = 2)
                UpdateTraceRcv()
            End If
        Catch
        End Try
    End Sub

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
                    OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
                End If
            End If
        Catch
            OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
            OpticRcvLevel.ForeColor = Color.Black
        End Try
    End Sub

    Private Sub UpdateFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status
                Case "Bad"
                    freqLabel.BackColor = Color.Red
                    freqLabel.ForeColor = Color.Yellow
                Case "Warning"
                    freqLabel.BackColor = Color.Cornsilk
                    freqLabel.ForeColor = Color.Red
                Case Else
                    freqLabel.BackColor = SystemColors.Control
                    freqLabel.ForeColor = Color.Black
            End Select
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

    Private Sub UpdateTraceRcv()
        Try
            Dim iTraceFormat As Integer = 0, iSignal As Integer = 0
            If (TraceFormat.Text = "") = False Then iTraceFormat = TraceFormat.ValueTag(TraceFormat.Text)
            If (SignalStatus.Text = "") = False Then iSignal = SignalStatus.ValueTag(SignalStatus.Text)
            ' The received trace is disabled for trace format tag 3 or for signal status tags
            ' 1 through 4.
            TraceRcv.valrevexDisableText = ((iTraceFormat = 3) Or (iSignal >= 1 And iSignal <= 4))
        Catch
        End Try
    End Sub

    Private Sub TraceWanted_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TraceWanted.Validating
        Try
            Dim count As Integer = TraceWanted.Text.Length
            If count >= 15 Then
                Return
            End If
            ' Pads the text with NUL characters to 15 characters.
            TraceWanted.Text &= New String(ChrW(0), 15 - count)
        Catch
        End Try
    End Sub

    Private Sub SyncType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            UpdateSsmRcvLabels()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sync tags 0 and 1 disable SsmInternal. Tags 4 and 5 select CBW clock A and B and show
    ''' the SSM received from it, m_SsmRcvArray(tag - 4).
    ''' </summary>
    Private Sub UpdateSsmRcvLabels()
        Try
            If Me.SyncType Is Nothing Then Exit Sub
            If Me.SyncType.Text = "" Then Exit Sub
            Dim id As Integer = Me.SyncType.ValueTag(Me.SyncType.Text)
            Me.SsmInternal.valrevexDisableText = id < 2
            Me.lblSsmInternal.Enabled = SsmInternal.valrevexDisableText = False
            Me.lblSsmCbwRcv.Enabled = id > 3
            Me.SsmCbwRcv.Enabled = Me.lblSsmCbwRcv.Enabled
            If Me.SsmCbwRcv.Enabled And id > 3 And id - 4 <= m_SsmRcvArray.GetUpperBound(0) Then
                Me.SsmCbwRcv.Text = m_SsmRcvArray(id - 4)
            Else
                Me.SsmCbwRcv.Text = "-"
            End If
            Select Case id
                Case 1, 2, 3
                    Me.lblClk2kExtStatus.Text = "External 2kHz"
                    Me.lblSsmCbwRcv.Text = "CBW Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Xmt SSM"
                Case 4
                    Me.lblClk2kExtStatus.Text = "External CBW Clk A"
                    Me.lblSsmCbwRcv.Text = "CBW-A Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
                Case 5
                    Me.lblClk2kExtStatus.Text = "External CBW Clk B"
                    Me.lblSsmCbwRcv.Text = "CBW-B Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSsmRcvLabels")
        End Try
    End Sub

    Private Sub SsmCbwRcv_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmCbwRcv.MouseEnter
        Try
            lblHelp.Text = GetHelpDesc(lblSsmCbwRcv.valrevexDpName, lblSsmCbwRcv.valrevexGrpIndex, 0)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SsmCbwRcv_MouseEnter")
        End Try
    End Sub

    Private Sub SsmCbwRcv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmCbwRcv.MouseLeave
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The description of the datapoint's value, else of the datapoint; "" when there is none.
    ''' </summary>
    Private Function GetHelpDesc(ByVal dpName As String, ByVal grpIndex As Integer, ByVal dpArrayIndex As Integer) As String
        Try
            Dim Description As String = ""
            If grpIndex > 0 Then
                Dim point As IDatapoint = Unit.DatapointByName(grpIndex - 1, dpName)
                If point IsNot Nothing Then
                    Dim value As Object = point.Value(dpArrayIndex)
                    If value IsNot Nothing Then
                        Dim valueIndex As Integer = point.AllowedValueIndex(Convert.ToString(value))
                        If valueIndex < 0 Then
                            Description = point.Description
                        Else
                            Description = point.AllowedValueDescription(valueIndex)
                            If Description Is Nothing OrElse Description = "" Then Description = point.Description
                        End If
                    End If
                End If
            End If
            Return Description
        Catch ex As Exception
            TransferError(ex, Name & ": Help Description not available")
            Return ""
        End Try
    End Function

    ''' <summary>
    ''' Rebuilds the list on every drop-down so it matches the current sync type: tags 92 to 98
    ''' are each offered only for sync type tag minus 89, tag 99 only for sync type 2, tag 12
    ''' unless the sync type is 2; tags 1, 7, 10 and 15 always.
    ''' </summary>
    Private Sub SsmInternal_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmInternal.DropDown
        If Unit Is Nothing Then Return
        Try
            If SsmInternal.valrevexGrpIndex <= 0 Then Return
            If SsmInternal.valrevexDisableText Then Return
            If Me.SyncType.Text = "" Then Return

            Dim tag As Integer = Me.SyncType.ValueTag(Me.SyncType.Text)
            Dim syncDp As IDatapoint = Unit.DatapointByName(SsmInternal.valrevexGrpIndex - 1, "SsmInternal")
            SsmInternal.Items.Clear()
            If syncDp Is Nothing Then Return
            Dim allowedValues As Array = syncDp.AllowedValues
            If allowedValues Is Nothing Then Return

            For i As Integer = 0 To allowedValues.Length - 1
                Dim ssmTag As Integer = syncDp.ValueTag(Convert.ToString(allowedValues.GetValue(i)))
                Select Case ssmTag
                    Case 1, 7, 10, 15
                        SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 12
                        If tag <> 2 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 92 To 98
                        If tag = ssmTag - 89 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                    Case 99
                        If tag = 2 Then SsmInternal.Items.Add(allowedValues.GetValue(i))
                End Select
            Next
        Catch ex As Exception
            TransferError(ex, "SsmInternal dropdown")
        End Try
    End Sub

    ''' <summary>In holdover (timing source tag 3) only the loopbacks with tag below 2 are listed.</summary>
    Private Sub LoopbackMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoopbackMode.DropDown
        Try
            If Unit Is Nothing Then Return
            If Me.LoopbackMode.valrevexGrpIndex <= 0 Then Exit Sub
            If Me.TimingSource.Text = "" Then Exit Sub

            Dim Holdover As Boolean = Me.TimingSource.ValueTag(Me.TimingSource.Text) = 3
            Dim dp As IDatapoint = Unit.DatapointByName(Me.LoopbackMode.valrevexGrpIndex - 1, Me.LoopbackMode.valrevexDpName)
            If dp IsNot Nothing Then
                Dim allowedValue As Array = dp.AllowedValues
                Dim allowedTags As Array = dp.AllowedTags
                If allowedValue IsNot Nothing AndAlso allowedTags IsNot Nothing Then
                    Me.LoopbackMode.Items.Clear()
                    For index As Integer = 0 To allowedValue.Length - 1
                        If Not Holdover OrElse CType(allowedTags.GetValue(index), Integer) < 2 Then
                            Me.LoopbackMode.Items.Add(allowedValue.GetValue(index))
                        End If
                    Next
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".LoopbackMode_DropDown")
        End Try
    End Sub

    ''' <summary>The VC-4 loopbacks with tag 2 or more are offered only for a local unit.</summary>
    Private Sub Vc4Loopback_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Vc4Loopback.DropDown
        Try
            If Vc4Loopback.valrevexGrpIndex <= 0 Then Exit Sub
            Dim dp As IDatapoint = Unit.DatapointByName(Vc4Loopback.valrevexGrpIndex - 1, Vc4Loopback.valrevexDpName)
            If dp IsNot Nothing Then
                Dim allowedValues As Object() = dp.AllowedValues
                Dim allowedTags As Byte() = dp.AllowedTags
                Vc4Loopback.Items.Clear()
                For i As Integer = 0 To UBound(allowedValues)
                    If allowedTags(i) < 2 Or Unit.IsLocal Then
                        Vc4Loopback.Items.Add(CStr(allowedValues(i)))
                    End If
                Next
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The TIF port mode holds one bit per rate (index 0 bit 1, 1 bit 2, 2 bit 4): a dual-chip
    ''' rate (its text ends in "11") clears the bit, any other sets it.
    ''' </summary>
    Private Sub TifportRate_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Tifport1Rate.SelectedValueChanged, Tifport2Rate.SelectedValueChanged, Tifport3Rate.SelectedValueChanged
        Try
            Dim ctl As valrevexComboBox = DirectCast(sender, valrevexComboBox)
            Dim ShowThresholds As Int32 = ValrevexTIFport1.valrevexTifPortMode
            Dim IsDualChip As Boolean = ctl.Text.EndsWith("11")
            Select Case ctl.valrevexDpArrayIndex
                Case 0
                    If IsDualChip Then
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 6)
                    Else
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 1)
                    End If
                Case 1
                    If IsDualChip Then
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 5)
                    Else
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 2)
                    End If
                Case 2
                    If IsDualChip Then
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds And 3)
                    Else
                        ValrevexTIFport1.valrevexTifPortMode = (ShowThresholds Or 4)
                    End If
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' A greyed path greys its counters. Otherwise a path tag below 3 greys BER/CV and below 5
    ''' the far-end pair; ES/SES follow only the greying of the path.
    ''' </summary>
    Private Sub StsPath_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Sts1.TextChanged
        Try
            Dim StsCtl As valrevexLabel = CType(sender, valrevexLabel)
            Dim disableState As Boolean = StsCtl.valrevexDisableText
            Dim disableBerCv As Boolean = disableState
            Dim disableFarEnd As Boolean = disableState

            If Not disableState AndAlso StsCtl.Text <> "" Then
                Dim StsPath As Integer = StsCtl.ValueTag(StsCtl.Text)
                disableBerCv = StsPath < 3
                disableFarEnd = StsPath < 5
            End If

            Select Case StsCtl.valrevexDpArrayIndex
                Case 0
                    Me.BerP1.valrevexDisableText = disableBerCv
                    Me.CvP1.valrevexDisableText = disableBerCv
                    Me.BerPfe1.valrevexDisableText = disableFarEnd
                    Me.CvPfe1.valrevexDisableText = disableFarEnd
                    Me.EsP1.valrevexDisableText = StsCtl.valrevexDisableText
                    Me.SesP1.valrevexDisableText = StsCtl.valrevexDisableText
            End Select
        Catch
        End Try
    End Sub

    Private Sub StsSection_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsSection.TextChanged
        Try
            If Me.StsSection.Text <> "" Then
                ' A section tag below 5 disables the section BER/CV fields.
                Dim section As Short = Me.StsSection.ValueTag(Me.StsSection.Text)
                Me.BerS.valrevexDisableText = section < 5
                Me.CvS.valrevexDisableText = section < 5
            End If
        Catch
        End Try
    End Sub

    Private Sub StsLine_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles StsLine.TextChanged
        Try
            If Me.StsLine.Text <> "" Then
                ' A line tag below 2 disables the four line fields.
                Dim disable As Boolean = Me.StsLine.ValueTag(Me.StsLine.Text) < 2
                Me.BerL.valrevexDisableText = disable
                Me.CvL.valrevexDisableText = disable
                Me.BerLfeL.valrevexDisableText = disable
                Me.CvLfeL.valrevexDisableText = disable
            End If
        Catch
        End Try
    End Sub

    ''' <summary>SfpDistance shows LinkMode from flash version 2 with an SFP option of 1 to 254, else LinkModeOld.</summary>
    Private Sub UpdateLinkModeDp(Optional ByVal doReset As Boolean = False)
        Try
            If m_FlashVersion > 1 AndAlso (m_SfpOption > 0 And m_SfpOption < 255) Then
                Me.SfpDistance.valrevexDpName = "LinkMode"
            Else
                Me.SfpDistance.valrevexDpName = "LinkModeOld"
            End If
            If doReset Then
                Me.SfpDistance.Reset()
                CType(Me.SfpDistance, valrevexCustomControl).Init(MyBase.Unit, Nothing)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateLinkModeDp")
        End Try
    End Sub

    Private Sub ActiveConfig_OnCbValuePasted(ByVal cb As valrevexComboBox) Handles ActiveConfig.OnCbValuePasted
        Try
            Me.m_ActiveConfigPasted = True
        Catch
        End Try
    End Sub

    Private Sub RemoveBackupTab()
        Try
            ' The handler is detached while the backup tab (the eighth page) is removed.
            If Me.MainTabControl.TabPages.Count > 7 Then
                Dim tabIndex As Integer = Me.MainTabControl.SelectedIndex
                RemoveHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                Me.MainTabControl.TabPages.Remove(Me.TabConfig)
                Me.SetCollectionEnblState(7, False)
                AddHandler MainTabControl.SelectedIndexChanged, AddressOf MainTabControl_SelectedIndexChanged
                Me.MainTabControl.SelectedIndex = tabIndex
                If tabIndex = 7 Then Me.MainTabControl.SelectedIndex = 0
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & "RemoveBackupTab")
        End Try
    End Sub

    ''' <summary>
    ''' The backup tab is shown only when backup is allowed, the flash version is above 1 and
    ''' config two is allowed.
    ''' </summary>
    Private Sub UpdateBackupConfigTab()
        Try
            If Not m_BackupAllowed OrElse m_FlashVersion <= 1 OrElse Not m_AllowConfigTwo Then
                RemoveBackupTab()
                Return
            End If
            If Me.MainTabControl.TabPages.Count < 8 Then
                Me.SetCollectionEnblState(7, True)
                Me.MainTabControl.TabPages.Add(Me.TabConfig)
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateBackupConfigTab")
        End Try
    End Sub

    ''' <summary>
    ''' Checked shows ActiveConfig and hides ActiveConfigR; without backup support the box is
    ''' unchecked again (with its handler detached) and only ActiveConfigR shows.
    ''' </summary>
    Private Sub AllowConfigTwo_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AllowConfigTwo.CheckedChanged
        Try
            If (m_FlashVersion > 1) And m_BackupAllowed Then
                Me.ActiveConfigR.Visible = Not Me.AllowConfigTwo.Checked
                Me.ActiveConfigR.valrevexDisableText = Me.AllowConfigTwo.Checked
                Me.ActiveConfig.Visible = Me.AllowConfigTwo.Checked
                Me.ActiveConfig.valrevexDisableText = Not Me.AllowConfigTwo.Checked
            Else
                Me.ActiveConfigR.Visible = True
                Me.ActiveConfigR.valrevexDisableText = True
                Me.ActiveConfig.Visible = False
                Me.ActiveConfig.valrevexDisableText = True
                If Me.AllowConfigTwo.Checked Then
                    RemoveHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                    Me.AllowConfigTwo.Checked = False
                    AddHandler AllowConfigTwo.CheckedChanged, AddressOf AllowConfigTwo_CheckedChanged
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".AllowConfigTwo_CheckedChanged")
        End Try
    End Sub

#End Region

End Class
