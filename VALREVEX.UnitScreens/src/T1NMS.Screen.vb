' Screen logic for the T1NMS unit control. It enables or hides input controls as other selections
' change, keeps the real-time clock's day limit in step with the month, and runs an optional alarm
' download after a configure. Configure records whether the download box is checked. ConfigureDone
' then, only on success, opens a modal cancel dialog whose Shown event starts a background worker.
' The worker refreshes the unit data once per ten pending alarms, appends each alarm group's
' datapoint values as HTML tables to a report under the application data folder, and closes the
' dialog; the completion handler reports the path and disposes the dialog.
Imports VALREVEX
Imports VALREVEX.Defs
Imports VALREVEX.Service.Extensions
Imports VALREVEX.Service.Data
Imports System.IO

Partial Public Class T1NMS

    Inherits UnitBaseControl

#Region "Variables"

    ''' <summary>
    ''' Set by Configure from the download check box and read by ConfigureDone. Cancel, Undo and
    ''' every ConfigureDone clear it, so it carries over only one configure cycle.
    ''' </summary>
    Private isdownloadEnabled As Boolean

#End Region

    ''' <summary>
    ''' Enables or disables the controls of contacts 1 to 4. A valTag of 0 disables them and any
    ''' other value enables them. The alias, delay, alert, label, SNMP and invert controls use
    ''' Enabled, while the external input, declared state and state fields use valrevexDisableText.
    ''' A ContactNum outside 1 to 4 changes nothing.
    ''' </summary>
    Private Sub UpdateContactIOControls( _
    ByVal ContactNum As Integer, _
    ByVal valTag As Integer)
        Dim CntDisabled As Boolean = valTag = 0
        Select Case ContactNum
            Case 1
                InputCont1Alias.Enabled = Not CntDisabled
                InputCont1Delay.Enabled = Not CntDisabled
                InputCont1ExtIn.valrevexDisableText = CntDisabled
                Cont1declarState.valrevexDisableText = CntDisabled
                InCont1NMSAlert.Enabled = Not CntDisabled
                InputCont1state.valrevexDisableText = CntDisabled
                Contact1label.Enabled = Not CntDisabled
                Insnmp1.Enabled = Not CntDisabled
                InInvert1.Enabled = Not CntDisabled
            Case 2
                InputCont2Alias.Enabled = Not CntDisabled
                InputCont2Delay.Enabled = Not CntDisabled
                InputCont2ExtIn.valrevexDisableText = CntDisabled
                Cont2declarState.valrevexDisableText = CntDisabled
                InCont2NMSAlert.Enabled = Not CntDisabled
                InputCont2state.valrevexDisableText = CntDisabled
                Contact2label.Enabled = Not CntDisabled
                InInvert2.Enabled = Not CntDisabled
                Insnmp2.Enabled = Not CntDisabled

            Case 3
                InputCont3Alias.Enabled = Not CntDisabled
                InputCont3Delay.Enabled = Not CntDisabled
                InputCont3ExtIn.valrevexDisableText = CntDisabled
                Cont3declarState.valrevexDisableText = CntDisabled
                InCont3NMSAlert.Enabled = Not CntDisabled
                InputCont3state.valrevexDisableText = CntDisabled
                Contact3label.Enabled = Not CntDisabled
                Insnmp3.Enabled = Not CntDisabled
                InInvert3.Enabled = Not CntDisabled
            Case 4
                InputCont4Alias.Enabled = Not CntDisabled
                InputCont4Delay.Enabled = Not CntDisabled
                InputCont4ExtIn.valrevexDisableText = CntDisabled
                Cont4declarState.valrevexDisableText = CntDisabled
                InCont4NMSAlert.Enabled = Not CntDisabled
                InputCont4state.valrevexDisableText = CntDisabled
                Contact4label.Enabled = Not CntDisabled
                Insnmp4.Enabled = Not CntDisabled
                InInvert4.Enabled = Not CntDisabled
        End Select
    End Sub
    Private Sub MainTabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MainTabControl.SelectedIndexChanged
        Dim CurrentTab As TabPage = Nothing
        Try
            ' If no tab is selected the index is -1, so TabPages throws. The Catch swallows it and
            ' CurrentTab stays Nothing, so the Finally leaves visibility alone.
            Dim index As Integer = MainTabControl.SelectedIndex
            'makes the current tab invisible
            CurrentTab = MainTabControl.TabPages(index)
            ' The page stays hidden while SelectedCollectionIndex is assigned under the wait
            ' cursor, then is made visible again.
            CurrentTab.Visible = False
            Cursor = Cursors.WaitCursor
            SelectedCollectionIndex = index
            Cursor = Cursors.Default
            'brings back the tab visibility
            CurrentTab.Visible = True
        Catch
            ' ignore canceled
        Finally
            ' Restores the cursor and the tab visibility even when setting SelectedCollectionIndex throws.
            Cursor = Cursors.Default
            If CurrentTab IsNot Nothing Then CurrentTab.Visible = True
        End Try
    End Sub

    Protected Overrides Sub ConfigureDone(ByVal result As ConfigureResult)
        Try

            ' The base runs first. The download starts only after it returns, and only when the
            ' result is Success and the box was checked at Configure time.
            MyBase.ConfigureDone(result)
            System.Console.WriteLine("the isdownload status is" & isdownloadEnabled)
            If isdownloadEnabled AndAlso result = ConfigureResult.Success Then
                showCancelForm()
            End If

            ' Cleared after every completion, whatever the result, so a later ConfigureDone
            ' downloads only if Configure has set the flag again.
            isdownloadEnabled = False
        Catch ex As Exception
            TransferError(ex, "ConfigureDone in NMX")
        End Try
    End Sub

    Protected Overrides Sub Configure(ByVal BothSides As Boolean, ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try

            MyBase.Configure(BothSides, IndicesArray, ValuesArray)
            ' Read after the base call. If the base throws, the flag keeps its earlier value and
            ' the error goes to TransferError.
            isdownloadEnabled = CheckBoxDownloadAlarm.Checked

        Catch ex As Exception
            TransferError(ex, Name & ".Configure")
        End Try

    End Sub

    Protected Overrides Sub Cancel()
        Try
            ' Clearing the flag keeps a later ConfigureDone from starting a download for a
            ' cancelled configure. The group is refreshed after the flag is cleared.
            MyBase.Cancel()
            If isdownloadEnabled Then
                isdownloadEnabled = False
            End If
            MyBase.RefreshGroup()
        Catch ex As Exception
            'Ignore User cancel
        End Try
    End Sub

    Protected Overrides Sub Undo(ByRef IndicesArray As System.Array, ByRef ValuesArray As System.Array)
        Try
            ' Undo clears the flag the same way Cancel does. Any error from the base Undo is
            ' swallowed.
            MyBase.Undo(IndicesArray, ValuesArray)
            If isdownloadEnabled Then
                isdownloadEnabled = False
            End If
        Catch

        End Try
    End Sub

    Private Sub CheckBoxDownloadAlarm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxDownloadAlarm.CheckedChanged
        Try
            ' Only logs the state; the value that matters is read in Configure.
            Console.WriteLine("the checkdownloadAlarm status is" & CheckBoxDownloadAlarm.Checked)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBoxClearAlrm_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxClearAlrm.CheckedChanged
        UpdateClearAlarmStatus()
    End Sub
    Private Sub UpdateClearAlarmStatus()

        Try
            ' Confirmation is asked only when the box is checked. Pressing Cancel unchecks the
            ' box, which raises CheckedChanged again, but the unchecked state skips the prompt, so
            ' the handler does not loop.
            If CheckBoxClearAlrm.Checked Then
                Dim Result = MessageBox.Show("This will clear all historical alarms stored in this unit. Click OK then Configure to proceed", "Clear Historical Alarms", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning)

                If Result = System.Windows.Forms.DialogResult.Cancel Then
                    CheckBoxClearAlrm.Checked = False
                End If
            End If
        Catch
            'Ignore User cancel
        End Try
    End Sub

    Private Sub showCancelForm()

        Dim CancelForm As CancelDlg = New CancelDlg
        ' The worker is started once the dialog is shown (its handle exists, so DoWork's
        ' BeginInvoke can close it when the download ends) and receives the dialog as its
        ' argument. ShowDialog blocks here until the worker closes the dialog or the user
        ' presses Cancel.
        AddHandler CancelForm.Shown, Sub(sender, e) AlrmDownload_BackgroundWorker1.RunWorkerAsync(CancelForm)
        CancelForm.SetText("Download is in Progress, Press Cancel to abort this operation")
        CancelForm.ShowDialog()
        ' Requests cancellation once the dialog has closed. The worker checks CancellationPending
        ' only at the start of each pass, so a running pass finishes its writes first.
        AlrmDownload_BackgroundWorker1.CancelAsync()
        CancelForm = Nothing

    End Sub

    Private Sub AlrmDownload_BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles AlrmDownload_BackgroundWorker1.DoWork

        Dim CancelForm As CancelDlg
        Console.WriteLine(" the check box is clicked")
        ' Change the cursor to an hourglass to indicate to the user the task is in process
        Cursor.Current = Cursors.WaitCursor
        Try
            Dim Edge As Integer = Unit.Groups.Count

            Console.WriteLine("edge value is" & Edge)

            Dim AlarmsGrp As Integer = Unit.GroupIndexByName("Alarms")
            Dim LastAlarmsGrp As Integer = 3
            Dim i As Integer
            Dim j As Integer


            ' Control text is read through Invoke because this runs on the worker thread. A value
            ' that is not an integer throws, which lands in the Catch, and the Finally still
            ' closes the dialog.
            Dim NonDownloadedAlarms As Integer = CType(CStr(NonDownloadedAlarm.Invoke(New Func(Of String)(Function() NonDownloadedAlarm.Text))), Integer)
            Dim slots As Integer = 10
            ' One pass per ten alarms, rounded up. For 23 alarms, NumMultiples is 2 and restAlmCnt
            ' is 3, so loopCount is 3; 20 alarms give exactly 2. Zero alarms give no passes, and
            ' the report gets only the opening and closing tags.
            Dim NumMultiples As Integer = NonDownloadedAlarms \ slots
            Dim restAlmCnt As Integer = NonDownloadedAlarms Mod slots
            Dim loopCount As Integer

            If restAlmCnt = 0 Then
                loopCount = NumMultiples
            Else
                loopCount = NumMultiples + 1
            End If

            Dim appDataFolder As String
            appDataFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Dim logFileFolder As String = "\Fabrikam\VistaNET\NMXAlarmLog.html"
            Dim path As String = appDataFolder & logFileFolder
            ' The folder is created before the first append so the report file can be written into
            ' it.
            My.Computer.FileSystem.CreateDirectory(appDataFolder & "\Fabrikam\VistaNET")

            ' Every write appends (the True argument), so the report grows across downloads. Each
            ' run adds its own html and body tags after the earlier ones.
            My.Computer.FileSystem.WriteAllText(path, "<HTML><body>" & vbCrLf, True)
            For i = 1 To loopCount


                If AlrmDownload_BackgroundWorker1.CancellationPending Then
                    Exit For
                Else
                    ' get and refresh alarms group
                    Unit.CreateAllData(True)
                    ' Groups from the Alarms index up to the fixed index 3 are written. If the
                    ' Alarms group index is above 3, the inner loop runs zero times.
                    For j = AlarmsGrp To LastAlarmsGrp
                        Console.WriteLine(" the group index is " & j)
                        Dim g As IGroup = Unit.Groups(j)
                        Dim Values As Object() = g.DatapointsValues()
                        Dim p As Integer
                        ' Each group gets an outer table headed with the current date and time of
                        ' day.
                        My.Computer.FileSystem.WriteAllText(path, "<TABLE border=""5"" width=""950""> <TR> <TD> <h4> This NMX Alarm download is executed on " & Today & Space(1) & TimeOfDay & "</h4>" & vbCrLf, True)
                        For p = 0 To Values.GetUpperBound(0)
                            If Values Is Nothing Then Exit For
                            Dim Dp As IDatapoint = Unit.Datapoint(j, p)

                            ' Each datapoint value is treated as an array. The datapoint's name
                            ' heads a floated inner table, and each element becomes one row, with
                            ' "-" for an empty string.
                            Dim Data1 As Array = CType(Values.GetValue(p), Array)
                            My.Computer.FileSystem.WriteAllText(path, "<TABLE border=""2"" style=""float:left""><TR><TD>" & Dp.Name.ToString & "</TD></TR>" & vbCrLf, True)
                            Dim s As String
                            Dim k As Integer

                            For k = 0 To Data1.GetUpperBound(0)
                                s = Data1.GetValue(k).ToString
                                If String.IsNullOrEmpty(s) Or s Is Nothing Then
                                    My.Computer.FileSystem.WriteAllText(path, "<TR><TD>-</TD></TR>" & vbCrLf, True)
                                Else
                                    My.Computer.FileSystem.WriteAllText(path, "<TR><TD>" & Data1.GetValue(k).ToString & "</TD></TR>" & vbCrLf, True)
                                End If
                            Next
                            My.Computer.FileSystem.WriteAllText(path, "</TABLE>" & vbCrLf, True)

                        Next
                        My.Computer.FileSystem.WriteAllText(path, "</TD></TR></TABLE>" & vbCrLf, True)
                    Next j
                End If
            Next i
            My.Computer.FileSystem.WriteAllText(path, "</body></HTML>" & vbCrLf, True)

        Catch ex As Exception
            TransferError(ex, "Download alarms")
        Finally
            ' e.Argument is the dialog passed to RunWorkerAsync in showCancelForm. It is also
            ' handed on through e.Result so the completion handler can dispose it.
            CancelForm = e.Argument
            e.Result = CancelForm
            ' The dialog belongs to the UI thread, so Close is marshalled with BeginInvoke
            ' rather than called from the worker thread. It is reached after a normal finish,
            ' after a cancelled loop exit and after a failure.
            CancelForm.BeginInvoke(New MethodInvoker(AddressOf CancelForm.Close))
        End Try

        Cursor.Current = Cursors.Default

    End Sub

    Private Sub AlrmDownload_BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles AlrmDownload_BackgroundWorker1.RunWorkerCompleted
        Try
            Dim appDataFolder As String
            appDataFolder = System.Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData)
            Dim logFileFolder As String = "\Fabrikam\VistaNET\NMXAlarmLog.html"
            ' The message is shown after a normal finish, a cancellation and a caught failure
            ' alike. It names the same path DoWork wrote to.
            MessageBox.Show(String.Format("The NMS Alarm Download Process is Complete NOW. Alarm Report is in: {0}{1}", appDataFolder, logFileFolder), "NMS Download Results", MessageBoxButtons.OK)
            Dim dlg As CancelDlg = TryCast(e.Result, CancelDlg)
            ' The dialog is disposed here, on the UI thread, after the worker has closed it.
            If dlg IsNot Nothing Then dlg.Dispose()
        Catch
        End Try
    End Sub

    Private Sub updateCDAXGroupNode1()
        Try
            Dim val As Integer = CDAXEquipEn1.ValueTag(CDAXEquipEn1.Text)
            'val gives index of Enumeration item selected from drop down list
            'value[2] gives state 0: means Disabled 
            'value[1] gives state 1: means Enabled
            Group1.Enabled = If(val = 1, False, True)
            Node1.Enabled = If(val = 1, False, True)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub updateCDAXGroupNode2()
        Try
            ' Same rule as updateCDAXGroupNode1 for the second group and node. An exception from
            ' ValueTag leaves both controls unchanged.
            Dim val As Integer = CDAXEquipEn2.ValueTag(CDAXEquipEn2.Text)
            Group2.Enabled = If(val = 1, False, True)
            Node2.Enabled = If(val = 1, False, True)
        Catch ex As Exception
        End Try

    End Sub
    Private Sub CDAXEquipEn2_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDAXEquipEn2.TextChanged
        updateCDAXGroupNode2()

    End Sub

    Private Sub CDAXEquipEn1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CDAXEquipEn1.TextChanged
        updateCDAXGroupNode1()
    End Sub

    Private Sub ClockSourceinTiming_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClockSourceinTiming.TextChanged
        ' When the selected clock source tag equals the ClockSource NMS value (1), the editable
        ' RTC fields and the copy box are shown and the read-only fields are hidden. Every other
        ' source shows the read-only fields instead.
        Dim val As Integer = ClockSourceinTiming.ValueTag(ClockSourceinTiming.Text)
        RTCClkYear.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        RTCClkDay.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        RTCClkHour.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        RTCClkMinute.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        RTCClkSecond.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        RTCMonth.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)
        CopyTodayDateTime.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, True, False)

        ReadonlyYear.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
        ReadonlyDay.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
        ReadonlyMonth.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
        ReadonlyHour.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
        ReadonlyMin.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
        ReadonlySec.Visible = If(val = Global.VALREVEX.VALREVEX.ClockSource.NMS, False, True)
    End Sub
    Private Sub CopyTodayDateTime_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CopyTodayDateTime.CheckedChanged
        ' Runs on both checking and unchecking. Each call copies the current time, reading Now
        ' separately for each field.
        RTCClkYear.Value = Year(Now)
        RTCClkDay.Value = DateAndTime.Day(Now)
        RTCClkHour.Value = Hour(Now)
        RTCClkMinute.Value = Minute(Now)
        RTCClkSecond.Value = Second(Now)
        ' MonthName gives the full month name, which RTCMonth_OnValueChange compares with English
        ' names to pick the day limit.
        Dim mon As String = MonthName(Month(Now))
        RTCMonth.Text = mon
    End Sub
    Private Sub RTCClkYear_OnValueChange()
        UpdateDateTimeFlag()
    End Sub
    Private Sub RTCMonth_OnValueChange()
        UpdateDateTimeFlag()
        ' Sets the day maximum for the chosen month and pulls an out-of-range day down: April with
        ' day 31 becomes 30, and February with day 30 or 31 becomes 29. February allows 29 in
        ' every year, and any other month text gives 31.
        If (RTCMonth.Text = "April" Or RTCMonth.Text = "June" Or RTCMonth.Text = "September" Or RTCMonth.Text = "November") Then
            RTCClkDay.valrevexDpMax = 30
            If RTCClkDay.Value = 31 Then
                RTCClkDay.Value = 30
            End If
        ElseIf (RTCMonth.Text = "February") Then
            RTCClkDay.valrevexDpMax = 29
            If RTCClkDay.Value = 31 Or RTCClkDay.Value = 30 Then
                RTCClkDay.Value = 29
            End If
        Else
            RTCClkDay.valrevexDpMax = 31
        End If
    End Sub
    Private Sub RTCClkDay_OnValueChange()
        UpdateDateTimeFlag()
        ' Only the maximum is reset here. Unlike in RTCMonth_OnValueChange, the day value itself
        ' is not clamped.
        If (RTCMonth.Text = "April" Or RTCMonth.Text = "June" Or RTCMonth.Text = "September" Or RTCMonth.Text = "November") Then
            RTCClkDay.valrevexDpMax = 30
        ElseIf (RTCMonth.Text = "February") Then
            RTCClkDay.valrevexDpMax = 29
        Else
            RTCClkDay.valrevexDpMax = 31
        End If
    End Sub
    Private Sub RTCClkSecond_OnValueChange()
        UpdateDateTimeFlag()
    End Sub
    Private Sub RTCClkMinute_OnValueChange()
        UpdateDateTimeFlag()
    End Sub
    Private Sub RTCClkHour_OnValueChange()
        UpdateDateTimeFlag()
    End Sub

    Private Sub UpdateDateTimeFlag()
        ' The flag is checked when any of the six clock fields has a Wheat background and cleared
        ' when none has, so it is recomputed in full on each call.
        If RTCClkHour.BackColor = Color.Wheat Or _
            RTCClkMinute.BackColor = Color.Wheat Or RTCClkSecond.BackColor = Color.Wheat Or RTCClkDay.BackColor = Color.Wheat Or _
            RTCClkYear.BackColor = Color.Wheat Or RTCMonth.BackColor = Color.Wheat Then
            ConfiguredDateTimeFlag.Checked = True
        Else
            ConfiguredDateTimeFlag.Checked = False
        End If

    End Sub

End Class

''' <summary>The clock sources (the tags of ClkSourceInTiming's values) T1NMS tells apart.</summary>
Public Enum ClockSource
    Internal = 0
    ''' <summary>
    ''' Compared with the selected ClockSourceinTiming tag to switch between the editable and
    ''' read-only clock fields.
    ''' </summary>
    NMS = 1
    SNTP = 2
    IRIG = 3
End Enum
