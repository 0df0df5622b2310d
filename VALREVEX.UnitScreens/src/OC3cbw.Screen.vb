' Keeps an equipment screen in step with its unit and the user's choices. The Unit setter clears
' cached alarm and status state. It then uses the unit's version and a system backup flag to
' decide whether the active-configuration and backup controls can be used, and Awake and tab
' changes apply the same rule again. After the base class fills the parallel index and value
' arrays, Configure and Undo move the ActiveConfig row to a set position. Alert handlers cache
' incoming values but repaint only while the first tab is shown, and selecting that tab repaints
' from the cache.
Option Strict On
Option Explicit On

Imports System.Drawing
Imports System.Windows.Forms
Imports ValrevexControls.VALREVEX.Window
Imports valrevexObjects
Imports valrevexObjects.VALREVEX.valrevexObjectsExtensions
Imports VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
Imports VALREVEX.ObjectsExtensions

Partial Public Class OC3cbw
    Inherits UnitBaseControl

#Region " Base "

    <CLSCompliant(False)> _
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(value As IUnit)
            ' The tab control is hidden while the unit changes, and the Finally block shows it
            ' again only when a unit is set. This also covers the early Return for Nothing.
            Try
                'Hide Contents
                MainTabControl.Visible = False
                lblUnitName.Text = "Unit loading..."
                ' Cached alarm, frequency and paste state is reset so that values from the
                ' previous unit are never painted for the new one.
                If m_StsTypeArray IsNot Nothing Then
                    Array.Clear(m_StsTypeArray, 0, m_StsTypeArray.Length)
                End If

                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                m_LineFreqStatus = ""
                m_CompFreqStatus = ""
                m_ActiveConfigPasted = False

                ' When value is Nothing, m_BackupAllowed and m_FlashVersion keep the previous
                ' unit's values, and the test below uses them.
                If value IsNot Nothing Then
                    m_Local = value.IsLocal()
                    m_FlashVersion = value.Version
                    UpdateLinkModeDp(False)
                    m_BackupAllowed = H7System.BackupAllowed
                End If
                ' Backup features need both the system permission and a flash version of 2 or
                ' more. For example, a unit reporting version 1 gets the read-only label in place
                ' of the dropdown and a disabled backup tab.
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

                ' The disabling is applied again after the base Unit assignment so that these
                ' controls are left in this state once the base setter has run.
                If (Not m_BackupAllowed) OrElse (m_FlashVersion <= 1) Then
                    RemoveBackupTab()
                    ActiveConfig.Enabled = False
                    ActiveConfigR.Enabled = False
                    ActiveConfigR.Text = ""
                    lblActiveConfig.Enabled = False
                    AllowConfigTwo.Enabled = False
                End If

            Catch ex As Exception
                ' Errors are reported through TransferError rather than thrown, so a failed load
                ' leaves the control usable. The Finally block still restores tab visibility.
                TransferError(ex, "Unit set")
            Finally
                MainTabControl.Visible = value IsNot Nothing
            End Try
        End Set
    End Property

    ''' <summary>Configure the Backup Tab settings
    ''' </summary>
    ''' <param name="BothSides">True=Configure both local and remote sides</param>
    ''' <param name="IndicesArray">live array of controls indices</param>
    ''' <param name="ValuesArray">live array of controls values</param>
    ''' <remarks>Overrides the base class function and sorts the values in the arrays
    ''' </remarks>         
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            '*** Configure parent class
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            '***
            '* Modify tab 'Configure Assign' in order to guarantee ActiveConfig loads before Sts slots 
            '*
            SortConfig(IndicesArray, ValuesArray)
            '*
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    ''' <summary>
    ''' Undo restores the base arrays and then always moves the ActiveConfig row to the first
    ''' position through SortUndo. This differs from Configure, whose target row depends on whether
    ''' ActiveConfig was pasted.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            '*** Undo parent class
            MyBase.Undo(IndicesArray, ValuesArray)
            '***
            '* Modify tab 'Configure Assign' in order to guarantee ActiveConfig loads before Sts slots 
            '*
            SortUndo(IndicesArray, ValuesArray)
            '*
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    ''' <summary>
    ''' Both arrays are passed by reference to the base and sorted in place here. IndicesArray is
    ''' two-dimensional: column 2 holds the datapoint index that is compared with ActiveConfig's
    ''' index in group 0.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Dim i, j, k As Integer
        Try

            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Exit Sub
            j = Unit.DatapointIndexByName(0, "ActiveConfig")

            ' Rows are reordered only when a second configuration is allowed. Otherwise the base
            ' order is kept unchanged.
            If AllowConfigTwo.Checked Then
                k = IndicesArray.GetUpperBound(0)
                ' The scan stops one row short of the upper bound. For example, with rows 0 to 4
                ' and ActiveConfig found at row 2 and not pasted, rows 2 and 4 are swapped. A row
                ' already at the end is left where it is.
                For i = IndicesArray.GetLowerBound(0) To k - 1
                    If CInt(IndicesArray.GetValue(i, 2)) = j Then
                        If m_ActiveConfigPasted Then
                            SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Else
                            ' A non-pasted ActiveConfig goes to the last row. A pasted
                            ' ActiveConfig goes to the first row instead.
                            SwapValues(i, IndicesArray.GetUpperBound(0), IndicesArray, ValuesArray)
                        End If
                        ' Only the first matching row is moved. Any later duplicate of the
                        ' ActiveConfig index stays in place.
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
                ' Unlike SortConfig, the scan includes the last row, so an ActiveConfig row found
                ' anywhere ends up at the lower bound.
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

    ''' <summary>
    ''' Swaps rows i and j across all four columns of IndicesArray and the matching entries of
    ''' ValuesArray, so each index row stays paired with its value. When i equals j, nothing
    ''' changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Dim o As Object
        o = IndicesArray.GetValue(j, 0)      ' Slot
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(o, i, 0)
        o = IndicesArray.GetValue(j, 1)      ' Index
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(o, i, 1)
        o = IndicesArray.GetValue(j, 2)      ' Index
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(o, i, 2)
        o = IndicesArray.GetValue(j, 3)      ' Index
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(o, i, 3)
        o = ValuesArray.GetValue(j)         ' Value
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(o, i)
    End Sub

    ''' <summary>
    ''' Reapplies the backup-permission rule after the base Awake, so the active-configuration
    ''' controls stay disabled for units without backup support.
    ''' </summary>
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
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Protected Overrides Sub Sleep()
        Try
            MyBase.Sleep()
            ' The paste flag is cleared when the screen sleeps, and also after a configure or
            ' cancel. A paste therefore only affects the next Configure of the same session.
            ' Errors in these handlers are swallowed.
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

    ''' <summary>
    ''' The current page is hidden while it is refreshed, to avoid visible partial updates. The
    ''' catch block makes sure the page is shown again and the cursor restored.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim CurrentTab As TabPage = Nothing
        Try
            If Unit Is Nothing Then Exit Sub
            Dim ix As Int32 = MainTabControl.SelectedIndex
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
            ' Only tabs 0, 1 and 5 need a refresh on selection. Tab 0 repaints the frequency and
            ' optic-level colours from values that the alert handlers cached while another tab was
            ' showing.
            Select Case ix
                Case 5 '*** Sts 1..3
                    Dim i As Integer
                    For i = 0 To 2
                        UpdateStsStatusView(i)
                    Next
                Case 1
                    Dim i As Integer
                    For i = 0 To 2
                        Me.CheckStsPortsToEnable(i)
                    Next
                Case 0
                    ' Passing Nothing to the check handler recomputes the second-configuration
                    ' state, but only when backup is allowed.
                    If m_BackupAllowed Then AllowConfigTwo_CheckedChanged(Nothing, Nothing)
                    UpdateTraceRcv()
                    UpdateOpticLevelReceivedBackColor()
                    UpdateFreqBackColor(m_LineFreqStatus, Me.LineOffset)
                    UpdateFreqBackColor(m_CompFreqStatus, Me.CompOffset)
            End Select
            CurrentTab.Visible = True
            Cursor = Cursors.Default
        Catch ex As Exception
            If CurrentTab IsNot Nothing Then CurrentTab.Visible = True
            Cursor = Cursors.Default
            TransferError(ex, Me.Name & ".MainTabControl_SelectedIndexChanged")
        End Try
    End Sub

#End Region

#Region " DataPoint Action "

    ''' <summary>
    ''' Repeated values are ignored. A new status is always cached, but it is painted only while tab
    ''' 0 is selected. Selecting tab 0 later applies the cached value.
    ''' </summary>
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

    ''' <summary>
    ''' A change of firmware version can change whether backup is allowed, so the backup tab and
    ''' link-mode datapoint are refreshed. An equal value is ignored to avoid needless redraws.
    ''' </summary>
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

    ''' <summary>
    ''' Stores the new long-distance value and reruns the distance text handler so that dependent
    ''' controls follow it.
    ''' </summary>
    Public Sub OnSftDistChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim V As Integer = CInt(Value)
            If V = m_SfpLongDistance Then Exit Sub
            m_SfpLongDistance = V
            SfpDistance_TextChanged(Nothing, Nothing)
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

    ''' <summary>
    ''' Both optic alarms feed one display, so each handler only updates its own flag. The colour is
    ''' then recomputed from the two flags together.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim bv As Boolean = CBool(Value)
            If m_OpticLevelAlarm = bv Then Exit Sub
            m_OpticLevelAlarm = bv
            If MainTabControl.SelectedIndex <> 0 Then Exit Sub
            UpdateOpticLevelReceivedBackColor()
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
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
            TransferError(ex, Me.Name & ".OnSlotAssignedAlert")
        End Try
    End Sub

#End Region

#Region " Local UI Control Effects "

    ''' <summary>
    ''' A format tag of 3 disables the transmit trace. The wanted trace is editable only for tag 2.
    ''' The received trace is then re-evaluated, because it also depends on the format.
    ''' </summary>
    Private Sub TraceFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            If (TraceFormat.Text = "") = False Then
                Dim iTraceFormat As Short = TraceFormat.ValueTag(TraceFormat.Text)
                TraceXmt.valrevexDisableText = (iTraceFormat = 3)
                TraceWanted.valrevexDisableText = (Not iTraceFormat = 2)
                UpdateTraceRcv()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>Updates Optic Level Backcolor according to received value and alarms
    ''' </summary>
    ''' <remarks>This sub turns red if a respective alarm is received.
    ''' </remarks>
    Private Sub UpdateOpticLevelReceivedBackColor()
        Try
            ' The fail alarm takes precedence and shows red with yellow text. The level alarm
            ' alone shows orange. With neither flag set, or on any error, the default colours are
            ' used.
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
            ' An empty selection counts as tag 0. TraceRcv is disabled when the format is 3 or the
            ' signal status tag is between 1 and 4. For example, a signal tag of 5 with format 1
            ' leaves it enabled.
            If (TraceFormat.Text = "") = False Then iTraceFormat = TraceFormat.ValueTag(TraceFormat.Text)    'v3.3.1-004 fix
            If (SignalStatus.Text = "") = False Then iSignal = SignalStatus.ValueTag(SignalStatus.Text)
            TraceRcv.valrevexDisableText = ((iTraceFormat = 3) Or (iSignal >= 1 And iSignal <= 4))
        Catch
        End Try
    End Sub

    Private Sub SyncType_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SyncType.TextChanged
        Try
            If SyncType.Text = "" Then Exit Sub
            Dim iSyncType As Integer, iSsmModeOc3 As Integer
            iSyncType = SyncType.ValueTag(SyncType.Text)
            iSsmModeOc3 = 0
            If (SsmMode.Text = "") = False Then iSsmModeOc3 = SsmMode.ValueTag(SsmMode.Text)
            ' SsmMode_TextChanged uses the same rule, so the result does not depend on which
            ' dropdown changes last. For example, sync type 5 with SSM mode 4 enables the internal
            ' SSM field, while sync type 1 or SSM mode 3 disables it.
            SsmInternal.valrevexDisableText = ((iSyncType < 2) Or (iSsmModeOc3 < 4))
            lblSsmInternal.Enabled = Not SsmInternal.valrevexDisableText
            Select Case iSyncType

                ' Sync type 1 leaves the internal SSM label text unchanged, since that field is
                ' disabled for types below 2. Types 1 to 4 show the compensation SSM field.
                Case 1
                    lblClk2kExtStatus.Text = "External 2kHz"
                    lblRcvASsm.Visible = True
                    lblRcvASsm.Enabled = False
                    lblRcvBSsm.Visible = False
                    CompSSm.Visible = True
                    CbwASsm.Visible = False
                    CbwBSsm.Visible = False

                Case 2
                    lblClk2kExtStatus.Text = "External 2kHz"
                    lblSsmInternal.Text = "Force Xmt SSM"
                    lblRcvASsm.Visible = True
                    lblRcvASsm.Enabled = False
                    lblRcvBSsm.Visible = False
                    CompSSm.Visible = True
                    CbwASsm.Visible = False
                    CbwBSsm.Visible = False

                Case 3
                    lblClk2kExtStatus.Text = "External 2kHz"
                    lblSsmInternal.Text = "Force Xmt SSM"
                    lblRcvASsm.Visible = True
                    lblRcvASsm.Enabled = False
                    lblRcvBSsm.Visible = False
                    CompSSm.Visible = True
                    CbwASsm.Visible = False
                    CbwBSsm.Visible = False

                Case 4
                    lblClk2kExtStatus.Text = "External 2kHz"
                    lblSsmInternal.Text = "Force Xmt SSM"
                    lblRcvASsm.Visible = True
                    lblRcvASsm.Enabled = False
                    lblRcvBSsm.Visible = False
                    CompSSm.Visible = True
                    CbwASsm.Visible = False
                    CbwBSsm.Visible = False

                ' Types 5 and 6 switch to the CBW clock A or B source and show only the matching
                ' receive SSM label and field. Any other tag leaves the layout as it was.
                Case 5
                    lblClk2kExtStatus.Text = "External CBW Clk A"
                    lblSsmInternal.Text = "Force Rcv SSM"
                    lblRcvASsm.Enabled = True
                    lblRcvASsm.Visible = True
                    lblRcvBSsm.Visible = False
                    CompSSm.Visible = False
                    CbwASsm.Visible = True
                    CbwBSsm.Visible = False

                Case 6
                    lblClk2kExtStatus.Text = "External CBW Clk B"
                    lblSsmInternal.Text = "Force Rcv SSM"
                    lblRcvASsm.Enabled = False
                    lblRcvASsm.Visible = False
                    lblRcvBSsm.Visible = True
                    CompSSm.Visible = False
                    CbwASsm.Visible = False
                    CbwBSsm.Visible = True

            End Select
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SyncType_TextChanged")
        End Try
    End Sub

    Private Sub NmsMode_DropDown(ByVal sender As Object, ByVal e As System.EventArgs) Handles NmsMode.DropDown
        Try
            If Unit Is Nothing Then Exit Sub
            ' valrevexGrpIndex is one-based. A value of 0 or below means no group, and the list
            ' is left as it is.
            If NmsMode.valrevexGrpIndex <= 0 Then Exit Sub
            Dim StsTypeDp As IDatapoint
            Dim NmsModeDp As IDatapoint
            ' Datapoints are looked up with the zero-based group, so group index 1 reads group 0.
            StsTypeDp = Unit.DatapointByName(NmsMode.valrevexGrpIndex - 1, "StsType")
            NmsModeDp = Unit.DatapointByName(NmsMode.valrevexGrpIndex - 1, NmsMode.valrevexDpName)
            ' The list is cleared before the datapoint check, so a missing NmsMode datapoint
            ' leaves it empty. A missing StsType datapoint throws, and the empty catch block
            ' swallows that.
            NmsMode.Items.Clear()
            If NmsModeDp IsNot Nothing Then
                Dim oArray As System.Array
                Dim ix As Integer
                oArray = NmsModeDp.AllowedValues
                ' The first allowed value is always offered. The second is added only when the
                ' group's StsType value at position 0 has tag 1.
                NmsMode.Items.Add(oArray.GetValue(0))
                ix = 0
                If StsTypeDp.ValueTag(StsTypeDp.Value(ix)) = 1 Then       ' vc3
                    NmsMode.Items.Add(oArray.GetValue(ix + 1))
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub NmsMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles NmsMode.TextChanged
        Try
            If NmsMode.Text = "" Then Exit Sub
            Dim iNmsMode As Integer
            Dim bStsMode As Boolean
            iNmsMode = NmsMode.ValueTag(NmsMode.Text)
            bStsMode = (iNmsMode = 1)

            ' The plain loopback control is used for NMS mode tag 1 or for a local unit. Otherwise
            ' the POH variant is used. The hidden control also has its text disabled, so only one
            ' of the two is active at a time.
            If bStsMode OrElse m_Local Then
                LoopbackModePoh.Visible = False : LoopbackModePoh.valrevexDisableText = True
                LoopbackMode.Visible = True : LoopbackMode.valrevexDisableText = False
            Else
                LoopbackModePoh.Visible = True : LoopbackModePoh.valrevexDisableText = False
                LoopbackMode.Visible = False : LoopbackMode.valrevexDisableText = True
            End If

        Catch ex As Exception
            TransferError(ex, Me.Name & ".NmsMode_SelectedIndexChanged")
        End Try
    End Sub

    Private Sub SsmMode_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SsmMode.TextChanged
        Try
            If SsmMode.Text = "" Then Exit Sub
            Dim iSsmModeOc3 As Integer, iSyncType As Integer
            iSsmModeOc3 = SsmMode.ValueTag(SsmMode.Text)
            iSyncType = 0
            If SyncType.Text <> "" Then iSyncType = SyncType.ValueTag(SyncType.Text)
            SsmInternal.valrevexDisableText = ((iSyncType < 2) Or (iSsmModeOc3 < 4))
            lblSsmInternal.Enabled = (Not SsmInternal.valrevexDisableText)
            Select Case SsmMode.ValueTag(SsmMode.Text)

                ' Modes 1 and 3 use CLKOK labels and always disable the compensation offset. Mode
                ' 4 uses SSM labels and enables the offset only on unit version 2 or above. Other
                ' tags leave the labels as they were.
                Case 1, 3
                    lblSsmTransmit.Text = "Transmit CLKOK"
                    lblSsmReceive.Text = "Receive CLKOK"
                    CompOffset.valrevexDisableText = True
                Case 4
                    lblSsmTransmit.Text = "Transmit SSM"
                    lblSsmReceive.Text = "Receive SSM"
                    ' This reads Unit without a null check. If no unit is set, the resulting
                    ' exception goes to TransferError.
                    CompOffset.valrevexDisableText = (Unit.Version < 2)
            End Select

        Catch ex As Exception
            TransferError(ex, Me.Name & ".SsmMode_TextChanged")
        End Try
    End Sub

    Private Sub TraceWanted_Validating(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles TraceWanted.Validating
        Try
            Dim count As Integer = TraceWanted.Text.Length

            ' Text of 15 characters or more is left as it is and never truncated.
            If count >= 15 Then
                Return
            End If

            ' Shorter text is padded with NUL characters to exactly 15. For example, "ABC" gets 12
            ' NULs appended.
            Dim extra As String = New String(ChrW(0), 15 - count)
            TraceWanted.Text &= extra
        Catch
        End Try
    End Sub

#End Region

End Class
