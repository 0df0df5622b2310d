' Drives the OC12b unit screen: loading a unit resets cached alarm and status state, applies
' backup and version rules to the controls, then refreshes the selected tab. Configure, Undo and
' Paste wrap the base operations. Configure and Undo reorder the ActiveConfig entry in the write
' arrays. Paste converts SpePort entries into a 6 by 12 grid of CBWSlots entries. Alert handlers
' cache incoming states in member fields and repaint only while the General tab (index 0) is
' shown. Selecting a tab repaints from those caches, so the handlers and the tab handler must
' share the same fields.
Imports System.ComponentModel
Imports System.Media
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports valrevexObjects
Imports ValrevexControls
Imports VALREVEX.Service
Imports VALREVEX.Service.Definitions

Partial Public Class OC12b
    Inherits UnitBaseControl

    ''' <summary>
    ''' Setting the unit clears state left by the previous unit, derives the local, backup and
    ''' version flags, and hides the tab control until loading finishes. The Finally block makes the
    ''' tab control visible again only when a unit was actually assigned.
    ''' </summary>
    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            ' The tab control stays hidden while the controls are rebound, so tab-change work
            ' cannot run against a half-loaded unit.
            Try
 
                lblUnitName.Text = "Unit loading..."
                MainTabControl.Visible = False	' 2.5.17 - Prevent UI updates and double saves to MostRecent

                '2.5.15 - Prevent previous unit activity from posting onto the panel and confusing folks
                m_StsTypeMain.Reset()
                ' The alarm flags and the pasted-config flag are cleared before the new unit
                ' binds, so colours and the Configure ordering start from a neutral state.
                m_StsTypeBackup.Reset()
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                m_ActiveConfigPasted = False

                Dim allowEnh As Boolean = False
                ' When value is Nothing this block is skipped, so m_Local and m_BackupAllowed keep
                ' whatever the previous unit set.
                If TypeOf value Is IUnit Then
                    ' Member Variables
                    m_Local = value.IsLocal()
                    m_BackupAllowed = H7System.BackupAllowed
                    ' Units at version 72 or above enable TreatSsm0AsDus. Below that, the disabled
                    ' control is covered by TreatSsm0AsDus2, which is brought in front of it.
                    allowEnh = (value.Version >= 72)

                    '2.1.6 - Implement TreatSsm0AsDus control
                    With TreatSsm0AsDus
                        .Enabled = allowEnh
                        If allowEnh Then
                            TreatSsm0AsDus2.SendToBack()
                        Else
                            TreatSsm0AsDus2.BringToFront()
                        End If
                    End With
                End If
                ' This runs before the base setter, so the backup tab is already removed or
                ' enabled when the base binds the new unit.
                If Not (m_BackupAllowed) Then
                    ActiveConfigR.Visible = True
                    ActiveConfig.Visible = False
                    m_AllowConfigTwo = False
                    ActiveConfigR.Text = ""
                    BackupTabs.Enabled = False
                    RemoveBackupTab()
                Else
                    BackupTabs.Enabled = True
                    ActiveConfig.Enabled = True
                    ActiveConfigR.Enabled = True
                    lblActiveConfig.Enabled = True
                    AllowConfigTwo.Enabled = True
                End If
                ' Nothing still reaches the base setter, which lets the base release the old unit
                ' before the early exit below.
                MyBase.Unit = value
                If (value Is Nothing) Then Exit Property
                ' The backup-related controls are disabled again after the base setter, so they
                ' stay off for units without backup whatever state binding leaves them in.
                If Not (m_BackupAllowed) Then
                    ActiveConfig.Enabled = False
                    ActiveConfigR.Enabled = False
                    ActiveConfigR.Text = ""
                    lblActiveConfig.Enabled = False
                    AllowConfigTwo.Enabled = False
                End If
                ' Force processing of this tab once the unit is loaded
                MainTabControl_SelectedIndexChanged(Nothing, Nothing)
            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = (value IsNot Nothing)		' 2.5.17
            End Try
        End Set
    End Property

    ''' <summary>
    ''' The arrays are passed ByRef, so SortConfig reorders whatever the base call placed in them
    ''' before the caller sends them.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo mirrors Configure but calls SortUndo, which always moves the ActiveConfig entry to the
    ''' first position.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortUndo(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' SortConfig only acts when AllowConfigTwo is checked. It finds the row whose column 2 equals
    ''' the ActiveConfig datapoint index in group 0. A pasted ActiveConfig row moves to the lower
    ''' bound; otherwise it moves to the upper bound. Only the first match is moved.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing Then Exit Sub
            If ValuesArray Is Nothing Then Exit Sub
            Dim i As Integer
            Dim j As Integer
            Dim ConfigPoint As Integer
            ConfigPoint = Unit.DatapointIndexByName(0, "ActiveConfig")

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Set the current configuration card to be worked with by this client to be the top card type
            '
            If AllowConfigTwo.Checked Then
                ' VB evaluates the For end bound once, so decrementing i inside the loop does not
                ' shorten the scan. The search covers the lower bound up to one row below the
                ' upper bound.
                i = IndicesArray.GetUpperBound(0)
                For j = IndicesArray.GetLowerBound(0) To i - 1
                    If CInt(IndicesArray.GetValue(j, 2)) = ConfigPoint Then
                        If m_ActiveConfigPasted Then
                            SwapValues(j, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Else
                            SwapValues(j, IndicesArray.GetUpperBound(0), IndicesArray, ValuesArray)
                        End If
                        Exit For
                    Else
                        i = i - 1
                    End If
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Same search as SortConfig, but the end bound here includes the last row. The matching row
    ''' always swaps into the first position. For example, with rows 0 to 9 and ActiveConfig at row
    ''' 6, rows 6 and 0 exchange.
    ''' </summary>
    Private Sub SortUndo(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing Then Exit Sub
            If ValuesArray Is Nothing Then Exit Sub
            Dim i As Integer
            Dim j As Integer
            Dim ConfigPoint As Integer
            ConfigPoint = Unit.DatapointIndexByName(0, "ActiveConfig")

            ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Force that this client works with the current configuration card to be the top card type
            '
            If AllowConfigTwo.Checked Then
                i = IndicesArray.GetUpperBound(0)
                For j = IndicesArray.GetLowerBound(0) To i
                    If CInt(IndicesArray.GetValue(j, 2)) = ConfigPoint Then
                        SwapValues(j, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Exit For
                    Else
                        i = i - 1
                    End If
                Next
            End If

        Catch ex As Exception
            TransferError(ex, Name & ".SortConfig")
        End Try
    End Sub

    ''' <summary>
    ''' Swaps row i with row j in both arrays. IndicesArray must be two-dimensional with columns 0
    ''' to 3. ValuesArray is one-dimensional and is indexed by the same row numbers. When i equals
    ''' j, nothing changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer,
                           ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim t As Object
        t = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(t, i, 0)

        t = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(t, i, 1)

        t = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(t, i, 2)

        t = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(t, i, 3)

        t = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(t, i)
    End Sub

    ''' <summary>
    ''' For options 3 and below, the pasted list is rewritten before it reaches the base Paste. Tsi
    ''' SpePort entries are removed, every other item is kept in order, and 72 CBWSlots entries
    ''' (slots A to F, 12 ports each) are appended. Higher options pass through untouched.
    ''' </summary>
    Protected Overrides Sub Paste(ByVal IdByte As Integer, ByVal Opt As Integer, ByVal Data As IList(Of InventoryItem))
        Try
            If Opt <= 3 Then
                If Data Is Nothing Then Exit Sub
                If Unit Is Nothing Then Exit Sub
                '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                ' 20150909 - Version 94
                ' Implement CBWSlots 0-5 as Tsi_SpePort entries get translated to leave blank a CBWSlotX, just
                ' as the screen does.
                Dim CBW(5) As Boolean
                ' CBW(k) is True when the Tsi CbwMode entry at ArrayIndex k minus 2 reads
                ' "CBW-12". For example, CbwMode index 0 marks slot 2. An ArrayIndex above 3 falls
                ' outside CBW(5) and throws, which the Catch reports.
                For i As Integer = 0 To Data.Count - 1
                    With Data.Item(i)
                        If .GroupName = "Tsi" Then
                            With Data.Item(i)
                                If .DatapointName = "CbwMode" Then
                                    CBW(.ArrayIndex + 2) = (Data.Item(i).Value = "CBW-12")
                                End If
                            End With
                        End If
                    End With
                Next

                Dim flen As Integer
                Dim fRcv As Integer
                Dim aItem As InventoryItem
                Dim rcvList As New List(Of InventoryItem)
                Dim slotPortUsed(,) As Boolean
                Dim indexes(,) As Integer

                flen = 0
                ' slotPortUsed marks which slot/port cells some SpePort entry points to. indexes
                ' holds that entry's ArrayIndex. Both are sized 6 slots by 12 ports.
                ReDim slotPortUsed(5, 11)
                ReDim indexes(5, 11)
                For fRcv = 0 To Data.Count - 1
                    With Data.Item(fRcv)
                        If .GroupName = "Tsi" Then
                            With Data.Item(fRcv)
                                If .DatapointName = "SpePort" Then
                                    Dim val As Integer = .Value
                                    ' The low three bits hold the slot plus one, and a value of 7
                                    ' there means unassigned. Bits 4 to 7 hold the port. For
                                    ' example, &H23 gives slot 2 and port 2. A low field of 0
                                    ' gives slot -1, and ports 12 to 15 fail the range check, so
                                    ' both are dropped. When two entries name the same cell, the
                                    ' later one wins.
                                    If (val And &H7I) <> &H7I Then
                                        Dim slot As Integer = (val And &H7I) - 1
                                        Dim port As Integer = (val And &HF0I) >> 4
                                        If ((slot >= 0) AndAlso (slot < 6) AndAlso (port < 12)) Then
                                            indexes(slot, port) = Data.Item(fRcv).ArrayIndex
                                            slotPortUsed(slot, port) = True
                                        End If
                                    End If
                                    ' Continue For skips the Add below, so no SpePort entry is
                                    ' passed on to the base, whether it was mapped or not.
                                    Continue For
                                End If
                            End With
                        End If
                    End With
                    rcvList.Add(Data.Item(fRcv))
                    flen += 1
                Next
                For i As Integer = 0 To 5
                    For j As Integer = 0 To 11
                        If flen > rcvList.Count Then
                            Throw New Exception("Conversion index mismatch")
                        End If
                        ' Each cell defaults to "255". A used cell takes the SpePort ArrayIndex,
                        ' except in slots flagged as CBW-12, which stay "255". For example,
                        ' SpePort index 5 holding &H23 yields SlotC, ArrayIndex 2, Value "5".
                        Dim idx As String = "255"
                        If (slotPortUsed(i, j) AndAlso Not CBW(i)) Then
                            idx = indexes(i, j)
                        End If
                        ' Chr(65 + i) names the datapoints SlotA through SlotF. GroupIndex 7 and
                        ' DatapointIndex i address the CBWSlots group directly.
                        rcvList.Add(New InventoryItem With {.GroupIndex = 7, .DatapointIndex = i, .ArrayIndex = j, .GroupName = "CBWSlots", .DatapointName = "Slot" & Chr(65 + i), .Value = idx})
                        flen += 1
                    Next
                Next
                ' ------------- From here, run the legacy code but with rcvList
                MyBase.Paste(IdByte, Opt, rcvList)
            Else
                MyBase.Paste(IdByte, Opt, Data)
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".Paste")
        End Try
    End Sub

    ''' <summary>
    ''' Both sides can be configured only for a remote unit with a companion whose ID is nonzero.
    ''' The versions must match. The options must also match, unless the companion's option is above
    ''' 3.
    ''' </summary>
    Protected Overrides ReadOnly Property CanConfigureBothSides() As Boolean
        Get
            If m_Local Then Return False
            If (Unit Is Nothing) Then Return False
            If (UnitCompanion Is Nothing) Then Return False
            If UnitCompanion.ID = 0 Then Return False
            If Unit.Option <> UnitCompanion.Option AndAlso UnitCompanion.Option <= 3 Then Return False
            If Unit.Version <> UnitCompanion.Version Then Return False
            Return True
        End Get
    End Property

    ''' <summary>
    ''' Sleep, ConfigureDone and Cancel all clear m_ActiveConfigPasted, so a later Configure puts
    ''' ActiveConfig last unless a new paste sets the flag again.
    ''' </summary>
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

    Protected Overrides Sub Cancel()	' 2.5.0
        Try
            m_ActiveConfigPasted = False
            MyBase.Cancel()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Refreshes only the selected page, using the cached states. The Unit setter calls this with
    ''' Nothing arguments to force the first refresh. The page is hidden while it updates. The Catch
    ''' makes it visible again and restores the cursor so a failure cannot leave it hidden.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim CurrentTab As TabPage = Nothing
        Try
            If Unit Is Nothing Then Exit Sub	' Do not waste time
            Dim idx As Integer = MainTabControl.SelectedIndex
            Me.Cursor = Cursors.WaitCursor
            CurrentTab = MainTabControl.TabPages.Item(idx)
            With CurrentTab
                .Visible = False
                SelectedCollectionIndex = idx

                ' Index 0 is the General tab, which the alert handlers skip while another tab is
                ' shown. It is therefore repainted here from the cached flags and strings. Other
                ' indexes not listed here get only the hide/show cycle.
                Select Case idx
                    Case 0	' Confirm Elements on General Tab
                        ' If this conditions are right, make the display item visible for configuration
                        AllowConfigTwo_CheckedChanged(Nothing, Nothing)
                        '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                        ' Receive Trace Behavior
                        UpdateTraceRcv()
                        UpdateOpticLevelReceivedBackColor()
                        ' SSM Receive Behaviors
                        UpdateSsmRcvLabels()
                        ' SONET Line Frequency Status color update
                        UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                        UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset)
                        Exit Select

                    Case 1
                        Dim i As Integer
                        For i = 0 To 11
                            ' Each of the 12 STS ports is checked in turn.
                            CheckStsPortsToEnable(i)
                        Next

                    Case 5 'Dispatch to Update Status View
                        Dim i As Integer
                        For i = 0 To 11
                            UpdateStsStatusView(i)		' Updates only if Sts Array is dirty
                        Next
                        Exit Select
                End Select
                .Visible = True
            End With
            Me.Cursor = Cursors.Default

        Catch ex As Exception
            If CurrentTab IsNot Nothing Then CurrentTab.Visible = True
            Me.Cursor = Cursors.Default
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub

#Region "STS port Level alarms and warnings"
    ''' <summary>
    ''' The boolean alarm state is cached. A repaint happens only when the state changes and the
    ''' General tab is showing; otherwise the tab handler repaints from the cache later.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> status Then
                m_OpticLevelAlarm = status
                If MainTabControl.SelectedIndex = 0 Then		' 2.5.3
                    UpdateOpticLevelReceivedBackColor()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Same caching as the level alarm, but for the fail flag, which takes precedence when colours
    ''' are chosen.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim status As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> status Then
                m_OpticLevelFailAlarm = status
                If MainTabControl.SelectedIndex = 0 Then		' 2.5.3
                    UpdateOpticLevelReceivedBackColor()
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

#End Region

#Region "Receive Trace Behavior"
    Private Sub TraceFormat_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Receive Trace Format Configs
            UpdateTraceRcv()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' The fail alarm wins: red on yellow. Otherwise a level alarm gives orange, and no alarm gives
    ''' the default control colour. On any error, the defaults are restored.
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
    Private Sub SignalStatus_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        Try
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Receive Trace Status Updated
            UpdateTraceRcv()
            '''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
            ' Optic level State
            UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' An empty combo text counts as tag 0. TraceWanted text is enabled only for format tag 2.
    ''' TraceRcv text is disabled for format tag 3 or for a status tag from 1 to 4.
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

#End Region

#Region "SDH / SONET SSM SYNC Behavior"
    Private Sub SyncType_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            UpdateSsmRcvLabels()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Leaves everything untouched when SyncType is empty. A tag below 2 disables the internal SSM
    ''' value and its label. Tags above 3 enable the CBW receive field, which shows the cached
    ''' m_SsmRcvArray entry at tag minus 4, so tag 4 shows index 0 and tag 9 shows index 5. Tags
    ''' outside 1 to 9 keep the previous label texts.
    ''' </summary>
    Private Sub UpdateSsmRcvLabels()
        Try
            If Me.SyncType Is Nothing Then Exit Sub
            Dim tx As String
            tx = Me.SyncType.Text
            If tx = "" Then Exit Sub
            Dim id As Integer = Me.SyncType.ValueTag(Me.SyncType.Text)
            Me.SsmInternal.valrevexDisableText = id < 2
            Me.lblSsmInternal.Enabled = SsmInternal.valrevexDisableText = False
            Me.lblSsmCbwRcv.Enabled = id > 3
            Me.SsmCbwRcv.Enabled = Me.lblSsmCbwRcv.Enabled
            If (Me.SsmCbwRcv.Enabled And id > 3) Then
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
                Case 6
                    Me.lblClk2kExtStatus.Text = "External CBW Clk C"
                    Me.lblSsmCbwRcv.Text = "CBW-C Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
                Case 7
                    Me.lblClk2kExtStatus.Text = "External CBW Clk D"
                    Me.lblSsmCbwRcv.Text = "CBW-D Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
                Case 8
                    Me.lblClk2kExtStatus.Text = "External CBW Clk E"
                    Me.lblSsmCbwRcv.Text = "CBW-E Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
                Case 9
                    Me.lblClk2kExtStatus.Text = "External CBW Clk F"
                    Me.lblSsmCbwRcv.Text = "CBW-F Rcv SSM"
                    Me.lblSsmInternal.Text = "Force Rcv SSM"
            End Select
        Catch ex As Exception
            TransferError(ex, Name & ".UpdateSsmRcvLabels")
        End Try
    End Sub
    ''' <summary>
    ''' Index selects the m_SsmRcvArray entry that UpdateSsmRcvLabels reads for tags 4 to 9. The
    ''' label update runs only on a change and while the General tab is shown.
    ''' </summary>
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
            TransferError(ex, Name & ".OnSlotAssignedAlert")
        End Try
    End Sub
#End Region

#Region "SDH / SONET Loopback Mode Enum Limitations"
    ''' <summary>
    ''' The list is rebuilt from the datapoint's allowed values each time it drops down. Entries
    ''' whose tag is above 1 are listed only when the NmsMode tag is 1 or the unit is local. An
    ''' empty NmsMode counts as tag 1, so those entries are then listed.
    ''' </summary>
    Private Sub LoopbackMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles LoopbackMode.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            ' valrevexGrpIndex is one-based, so 0 or less means no group is bound.
            If LoopbackMode.valrevexGrpIndex <= 0 OrElse LoopbackMode.Text = "" Then Exit Sub
            Dim id As Integer = 1
            If NmsMode.Text <> "" Then id = NmsMode.ValueTag(NmsMode.Text)
            Dim nms As Boolean = (id = 1)

            Dim ddl As IDatapoint
            ddl = Unit.DatapointByName(LoopbackMode.valrevexGrpIndex - 1, LoopbackMode.valrevexDpName)
            If ddl Is Nothing Then Exit Sub
            Dim values As System.Array = ddl.AllowedValues
            Dim tags As System.Array = ddl.AllowedTags
            If values Is Nothing OrElse tags Is Nothing Then Exit Sub
            LoopbackMode.Items.Clear()
            Dim i As Integer
            For i = 0 To values.Length - 1
                Dim value As Short = Convert.ToInt16(tags.GetValue(i))
                If value > 1 Then
                    If (nms Or Unit.IsLocal) Then
                        LoopbackMode.Items.Add(values.GetValue(i))
                    End If
                Else
                    LoopbackMode.Items.Add(values.GetValue(i))
                End If
            Next
        Catch ex As Exception
            TransferError(ex, Name & ".LoopbackMode_DropDown")
        End Try
    End Sub
#End Region

#Region "80312"	' 2.5.3 On alert, only update UI if on the General Tab
#Region "Line Optic Input Levels"
    ''' <summary>
    ''' Caches the line frequency status string that the General tab repaint passes to
    ''' UpdateLineFreqBackColor. The label is updated immediately only when that tab is showing.
    ''' </summary>
    Public Sub OnLineFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim buf As String = Value
            If m_LineFreqStatus <> buf Then
                m_LineFreqStatus = buf
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Name & ".OnLineFreqStatus")
        End Try
    End Sub

    ''' <summary>
    ''' "Bad" gives yellow on red and "Warning" gives red on cornsilk. "LOS", "Missing" and any
    ''' other text, including an empty string, get the default colours.
    ''' </summary>
    Private Sub UpdateLineFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status	' No change in yellow but background change
                Case "LOS", "Missing" : freqLabel.BackColor = SystemColors.Control : freqLabel.ForeColor = Color.Black
                Case "Bad" : freqLabel.BackColor = Color.Red : freqLabel.ForeColor = Color.Yellow
                Case "Warning" : freqLabel.BackColor = Color.Cornsilk : freqLabel.ForeColor = Color.Red
                Case Else : freqLabel.BackColor = SystemColors.Control : freqLabel.ForeColor = Color.Black
            End Select
        Catch
            ' Do nothing here
        End Try
    End Sub
#End Region
#End Region

End Class
