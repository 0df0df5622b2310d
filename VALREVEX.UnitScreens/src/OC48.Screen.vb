' Drives a unit screen. When a unit is assigned, it resets cached alarm and configuration state,
' chooses the wavelength datapoint by unit version, enables or strips the backup-related controls,
' and refreshes whichever tab is shown. Alert callbacks and text-change handlers cache the latest
' optic level alarms and frequency statuses, then recolour, enable or relabel controls. They
' repaint at once only while the main tab is selected, because selecting that tab repaints from
' the cached fields. Configure and Undo let the base class fill parallel index and value arrays
' and then reorder rows in place. Commit rows move to the tail, and the ActiveConfig row goes
' first or just before the commits depending on m_ActiveConfigPasted, which Sleep, ConfigureDone,
' Cancel and each new unit clear.
Option Explicit On
Option Strict On

Imports ValrevexControls.ValrevexDatapoints
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports VALREVEX
Imports ValrevexObjects

Partial Public Class OC48
    Inherits UnitBaseControl

    ''' <summary>
    ''' Setting a unit first clears every per-unit cache so state from the previous unit cannot
    ''' colour the new one, then hands the unit to the base class and refreshes the visible tab.
    ''' Backup permission and version are read only for a non-null unit; when value is Nothing,
    ''' m_BackupAllowed keeps the value it had for the previous unit.
    ''' </summary>
    <CLSCompliant(False)>
    Protected Overrides Property Unit() As IUnit
        Get
            Return MyBase.Unit
        End Get
        Set(ByVal value As IUnit)
            Try
                lblUnitName.Text = "Unit loading..."
                MainTabControl.Visible = False
                m_OpticLevelAlarm = False
                m_OpticLevelFailAlarm = False
                m_ActiveConfigPasted = False
                m_Sts1TypeIsVt = True
                ' Array.Clear resets the elements but keeps the array and its length, so a null
                ' array is simply skipped.
                If Not m_StsTypeArray Is Nothing Then Array.Clear(m_StsTypeArray, 0, m_StsTypeArray.Length)
                TsiMain.ResetInfo()
                TsiBackup.ResetInfo()
                If Not value Is Nothing Then
                    m_Local = value.IsLocal
                    m_BackupAllowed = H7System.BackupAllowed
                    ' A unit whose Version cannot be read gets -1, which falls through to the old
                    ' wavelength datapoint name below.
                    Try
                        m_UnitVersion = value.Version
                    Catch
                        m_UnitVersion = -1
                    End Try
                    ' Versions 5 and above read the wavelength from FiberLambda; 4 and below,
                    ' including -1 from a failed read, use FiberLambdaOld.
                    If m_UnitVersion > 4 Then
                        Wavelength.valrevexDpName = "FiberLambda"
                    Else
                        Wavelength.valrevexDpName = "FiberLambdaOld"
                    End If
                End If

                ' This runs before MyBase.Unit is assigned, so for a unit without backup the
                ' backup tab is already removed and the read-only ActiveConfigR display replaces
                ' the editable ActiveConfig when the base class receives the unit.
                If Not m_BackupAllowed Then
                    Me.ActiveConfigR.Visible = True
                    Me.ActiveConfig.Visible = False
                    m_AllowConfigTwo = False
                    ActiveConfigR.Text = ""
                    BackupTabs.Enabled = False
                    Me.RemoveBackupTab()
                Else
                    BackupTabs.Enabled = True
                    Me.ActiveConfig.Enabled = True
                    ActiveConfigR.Enabled = True
                    lblActiveConfig.Enabled = True
                    AllowConfigTwo.Enabled = True
                End If

                MyBase.Unit = value

                If value Is Nothing Then Exit Property

                ' The disabling is done after the base assignment, so it is the final state of
                ' these controls for a unit without backup.
                If Not m_BackupAllowed Then
                    ActiveConfig.Enabled = False
                    ActiveConfigR.Enabled = False
                    ActiveConfigR.Text = ""
                    lblActiveConfig.Enabled = False
                    AllowConfigTwo.Enabled = False
                End If

                ' Invoked directly with Nothing arguments to paint the selected tab from the
                ' freshly reset state; the handler never reads either argument.
                Me.MainTabControl_SelectedIndexChanged(Nothing, Nothing)

            Catch ex As Exception
                TransferError(ex, "Unit set")
            Finally
                ' The tab control is shown again whether or not an error was raised, but only when
                ' a unit is assigned.
                MainTabControl.Visible = (Not value Is Nothing)
            End Try
        End Set
    End Property

    ''' <summary>
    ''' SortConfig receives the array references by value but swaps elements in place, so the caller
    ''' sees the reordered rows the base class produced.
    ''' </summary>
    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            SortConfig(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Configure")
        End Try
    End Sub
    ''' <summary>
    ''' As with Configure, the base class builds the undo rows and SortUndo then moves the
    ''' ActiveConfig row in place.
    ''' </summary>
    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            MyBase.Undo(IndicesArray, ValuesArray)
            SortUndo(IndicesArray, ValuesArray)
        Catch ex As Exception
            TransferError(ex, Me.Name & ".Undo")
        End Try
    End Sub
    ''' <summary>
    ''' Only when AllowConfigTwo is checked, the first row whose datapoint index (column 2) matches
    ''' side 0's ActiveConfig is swapped into the first row; commit rows are not moved. With no
    ''' match, or with the box unchecked, the arrays stay as they are.
    ''' </summary>
    Private Sub SortUndo(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Return
            Dim indexActiveConfig As Integer = Unit.DatapointIndexByName(0, "ActiveConfig")
            If AllowConfigTwo.Checked = True Then
                Dim iCount As Integer = IndicesArray.GetUpperBound(0)
                For i As Integer = IndicesArray.GetLowerBound(0) To iCount
                    If (CInt(IndicesArray.GetValue(i, 2)) = indexActiveConfig) Then
                        SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                        Exit For
                    End If
                    iCount -= 1
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub
    ''' <summary>
    ''' IndicesArray is two-dimensional with four columns per row, column 2 holding the datapoint
    ''' index, and ValuesArray holds one value per row at the same row index, so every move must go
    ''' through SwapValues to keep them aligned.
    ''' </summary>
    Private Sub SortConfig(ByVal IndicesArray As System.Array, ByVal ValuesArray As System.Array)
        Try
            If IndicesArray Is Nothing OrElse ValuesArray Is Nothing Then Return
            'Sort commits to the last
            Dim index1 As Integer = Unit.DatapointIndexByName(1, "Commit")
            Dim index2 As Integer = Unit.DatapointIndexByName(8, "Commit")
            Dim iCount As Integer = IndicesArray.GetUpperBound(0)
            ' The scan stops when it reaches the rows already moved to the tail, and the row
            ' swapped in from iCount is tested again. Lowering iCount moves the next swap target one row up.
            Dim row As Integer = IndicesArray.GetLowerBound(0)
            Do While row <= iCount
                ' Example with rows A, C1, B, C2 at 0..3 (C being a commit of side 1 or 8): row 1
                ' swaps with 3 giving A, C2, B, C1 and iCount 2; row 1 is tested again and swaps
                ' with 2 giving A, B, C2, C1 and iCount 1; row 1 now holds B, row becomes 2 and
                ' the loop ends. The commits end at rows 2 and 3, their relative order not kept.
                If CInt(IndicesArray.GetValue(row, 2)) = index1 Or CInt(IndicesArray.GetValue(row, 2)) = index2 Then
                    SwapValues(row, iCount, IndicesArray, ValuesArray)
                    iCount = iCount - 1
                Else
                    row += 1
                End If
            Loop
            ' lastConfigRow is the last non-commit row; with no commits it is the upper bound, and
            ' if every row is a commit it is one below the lower bound.
            Dim lastConfigRow As Integer = iCount

            'When Generating AllowConfig 0 for this time,
            'the first object by index should be ActiveConfig
            Dim indexActiveConfig As Integer = Unit.DatapointIndexByName(0, "ActiveConfig")
            If AllowConfigTwo.Checked = True Then
                iCount = IndicesArray.GetUpperBound(0)
                ' The search covers rows from the lower bound to one before the upper bound.
                For i As Integer = IndicesArray.GetLowerBound(0) To iCount - 1
                    If (CInt(IndicesArray.GetValue(i, 2)) = indexActiveConfig) Then
                        'Swap with first Object if is ActiveConfig
                        If m_ActiveConfigPasted Then
                            SwapValues(i, IndicesArray.GetLowerBound(0), IndicesArray, ValuesArray)
                            Exit For
                        Else
                            SwapValues(i, lastConfigRow, IndicesArray, ValuesArray)
                            Exit For
                        End If
                    End If
                    iCount -= 1
                Next
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".SortConfig")
        End Try
    End Sub
    ''' <summary>
    ''' Exchanges all four columns of rows i and j in IndicesArray together with ValuesArray(i) and
    ''' ValuesArray(j), keeping the two arrays row-aligned; with i equal to j nothing changes.
    ''' </summary>
    Private Sub SwapValues(ByVal i As Integer, ByVal j As Integer, ByRef IndicesArray As Array, ByRef ValuesArray As Array)
        Dim tempobject As Object
        tempobject = IndicesArray.GetValue(j, 0)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 0), j, 0)
        IndicesArray.SetValue(tempobject, i, 0)
        tempobject = IndicesArray.GetValue(j, 1)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 1), j, 1)
        IndicesArray.SetValue(tempobject, i, 1)
        tempobject = IndicesArray.GetValue(j, 2)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 2), j, 2)
        IndicesArray.SetValue(tempobject, i, 2)
        tempobject = IndicesArray.GetValue(j, 3)
        IndicesArray.SetValue(IndicesArray.GetValue(i, 3), j, 3)
        IndicesArray.SetValue(tempobject, i, 3)
        tempobject = ValuesArray.GetValue(j)
        ValuesArray.SetValue(ValuesArray.GetValue(i), j)
        ValuesArray.SetValue(tempobject, i)
    End Sub
    ''' <summary>
    ''' Sleep, ConfigureDone and Cancel each clear m_ActiveConfigPasted, so a later Configure places
    ''' ActiveConfig before the commits rather than first. Here the flag is cleared after
    ''' MyBase.Sleep and so stays set if that call throws; the other two clear it before calling the
    ''' base. Exceptions are swallowed in all three.
    ''' </summary>
    Protected Overrides Sub Sleep()
        Try
            MyBase.Sleep()
            m_ActiveConfigPasted = False
        Catch
        End Try
    End Sub
    <CLSCompliant(False)>
    Protected Overloads Overrides Sub ConfigureDone(ByVal Result As Global.VALREVEX.ConfigureResult)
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

    ''' <summary>
    ''' Hides the selected page while it is refreshed and shows a wait cursor; both are restored on
    ''' success and in the catch block. Tab 0 repaints from the cached alarm and frequency fields,
    ''' tab 5 refreshes STS status views 0 to 11, and any other tab only has its visibility toggled.
    ''' </summary>
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim t As TabPage = Nothing
        Try
            ' Returns before the cursor or page is touched, so nothing needs restoring when no
            ' unit is loaded.
            If Unit Is Nothing Then Return
            Dim index As Integer = MainTabControl.SelectedIndex
            Me.Cursor = Cursors.WaitCursor
            t = MainTabControl.TabPages.Item(index)
            t.Visible = False

            SelectedCollectionIndex = index

            Select Case index
                Case 0 'Main Tab
                    Me.AllowConfigTwo_CheckedChanged(Nothing, Nothing)
                    UpdateTraceRcv()
                    UpdateSsmRcvLabels()
                    UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                    UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset)
                    UpdateOpticLevelReceivedBackColor()
                Case 1 'STS-Path
                Case 5 'Alarms
                    For i As Integer = 0 To 11
                        UpdateStsStatusView(i)
                    Next
            End Select
            t.Visible = True
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            If t IsNot Nothing Then t.Visible = True
            Me.Cursor = Cursors.Default
            TransferError(ex, "MainTab Changed")
        End Try
    End Sub
    ''' <summary>
    ''' Only a change of state is acted on, and the colours are repainted at once only on the main
    ''' tab. A Value that CBool cannot convert is reported through TransferError and the cached flag
    ''' is left unchanged.
    ''' </summary>
    Public Sub OnOpticLevelAlarmAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim newValue As Boolean = CBool(Value)
            If m_OpticLevelAlarm <> newValue Then
                m_OpticLevelAlarm = newValue
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelAlarmAlert")
        End Try
    End Sub
    ''' <summary>
    ''' Same pattern as OnOpticLevelAlarmAlert for the fail flag, which outranks the alarm flag when
    ''' colouring.
    ''' </summary>
    Public Sub OnOpticLevelFailAlert(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim newValue As Boolean = CBool(Value)
            If m_OpticLevelFailAlarm <> newValue Then
                m_OpticLevelFailAlarm = newValue
                If MainTabControl.SelectedIndex = 0 Then UpdateOpticLevelReceivedBackColor()
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnOpticLevelFailAlert")
        End Try
    End Sub
    Private Sub TraceFormat_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TraceFormat.TextChanged
        Try
            UpdateTraceRcv()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Fail takes precedence: fail gives yellow on red, alarm alone gives black on orange, and
    ''' neither gives the default control colour. Any error falls back to the default look.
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
    ''' A signal status change can disable TraceRcv and also repaints the optic receive level
    ''' colours.
    ''' </summary>
    Private Sub SignalStatus_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SignalStatus.TextChanged
        Try
            UpdateTraceRcv()
            UpdateOpticLevelReceivedBackColor()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Tags come from each control's ValueTag lookup, with empty text counting as tag 0.
    ''' TraceWanted is enabled only for format tag 2; TraceRcv is disabled for format tag 3 or a
    ''' signal status tag from 1 to 4. Example: format 1 with status 5 leaves TraceRcv enabled,
    ''' while status 3 disables it. Errors are swallowed.
    ''' </summary>
    Private Sub UpdateTraceRcv()
        Try
            Dim TraceFormatTag As Short = 0
            If TraceFormat.Text <> "" Then TraceFormatTag = CShort(TraceFormat.ValueTag(TraceFormat.Text))
            Dim SignalStatusTag As Integer = 0
            If SignalStatus.Text <> "" Then SignalStatusTag = SignalStatus.ValueTag(SignalStatus.Text)

            TraceWanted.valrevexDisableText = (TraceFormatTag <> 2)
            TraceRcv.valrevexDisableText = (TraceFormatTag = 3) Or ((SignalStatusTag > 0) And (SignalStatusTag < 5))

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
    ''' SsmInternal is enabled for sync tags 2 and above and the CBW receive SSM for tags above 3,
    ''' so tags 2 and 3 enable only SsmInternal and tags 0 and 1 enable neither. Tags 1 to 3 use the
    ''' 2 kHz captions and 4 to 9 name CBW clocks A to F. Any other tag leaves the captions
    ''' unchanged, and empty text leaves the controls untouched.
    ''' </summary>
    Private Sub UpdateSsmRcvLabels()
        Try
            If Not SyncType Is Nothing AndAlso SyncType.Text <> "" Then
                Dim SyncTypeTag As Integer
                SyncTypeTag = SyncType.ValueTag(SyncType.Text)
                SsmInternal.valrevexDisableText = (SyncTypeTag < 2)
                lblSsmInternal.Enabled = Not SsmInternal.valrevexDisableText

                lblSsmCbwRcv.Enabled = (SyncTypeTag > 3)
                SsmCbwRcv.valrevexDisableText = Not lblSsmCbwRcv.Enabled

                Select Case SyncTypeTag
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
                    Case 9
                        lblClk2kExtStatus.Text = "External CBW Clk F"
                        lblSsmCbwRcv.Text = "CBW-F Rcv SSM"
                        lblSsmInternal.Text = "Force Rcv SSM"
                End Select
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".UpdateSsmRcvLabels")
        End Try
    End Sub

    ''' <summary>
    ''' Caches the line frequency status string and repaints LineOffset only when the status changed
    ''' and the main tab is shown; selecting the main tab repaints it from m_LineFreqStatus.
    ''' </summary>
    Public Sub OnLineFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim newFreqStatus As String = CStr(Value)
            If m_LineFreqStatus <> newFreqStatus Then
                m_LineFreqStatus = newFreqStatus
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateLineFreqBackColor(m_LineFreqStatus, LineOffset)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnLineFreqStatus")
        End Try
    End Sub
    ''' <summary>
    ''' Shared by the line and companion frequency labels. Only Bad and Warning are highlighted;
    ''' LOS, Missing and any unrecognised status get the default colours. Errors are ignored.
    ''' </summary>
    Private Sub UpdateLineFreqBackColor(ByVal status As String, ByVal freqLabel As valrevexLabel)
        Try
            Select Case status
                Case "LOS", "Missing"
                    freqLabel.BackColor = System.Drawing.SystemColors.Control
                    freqLabel.ForeColor = Color.Black
                Case "Bad"
                    freqLabel.BackColor = Color.Red
                    freqLabel.ForeColor = Color.Yellow
                Case "Warning"
                    freqLabel.BackColor = Color.Cornsilk
                    freqLabel.ForeColor = Color.Red
                Case Else
                    freqLabel.BackColor = System.Drawing.SystemColors.Control
                    freqLabel.ForeColor = Color.Black
            End Select
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Mirrors OnLineFreqChanged for the CompOffset label and m_CompFreqStatus.
    ''' </summary>
    Public Sub OnCompFreqChanged(ByVal sender As valrevexAlert, ByVal Value As Object, ByVal Index As Integer)
        Try
            Dim newFreqStatus As String = CStr(Value)
            If m_CompFreqStatus <> newFreqStatus Then
                m_CompFreqStatus = newFreqStatus
                If MainTabControl.SelectedIndex = 0 Then
                    UpdateLineFreqBackColor(m_CompFreqStatus, CompOffset)
                End If
            End If
        Catch ex As Exception
            TransferError(ex, Me.Name & ".OnCompFreqStatus")
        End Try
    End Sub

    ''' <summary>
    ''' Clears the help text when the pointer leaves the CBW receive SSM control; errors are
    ''' ignored.
    ''' </summary>
    Private Sub SsmCbwRcv_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            lblHelp.Text = ""
        Catch
        End Try
    End Sub
End Class
