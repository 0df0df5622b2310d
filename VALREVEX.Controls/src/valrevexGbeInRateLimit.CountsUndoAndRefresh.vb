' Tracks edits to rate-limit settings held in paired arrays: the "Val" arrays hold the last values
' read from group data, and the "Now" arrays hold what is currently shown and editable. The two
' count functions tally cells where the pairs differ. ConfigureDone, Undo and RefreshFromArray
' share m_IsEdited and the undo collections. While m_IsEdited is set, refresh is skipped so
' incoming data cannot overwrite pending edits. Only a successful configure or an undo clears the
' flag, which lets the next RefreshFromArray reload both array sets and redraw.
Imports VALREVEX.valrevexEnums

Partial Public Class valrevexGbeInRateLimit
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    'Private counts 

    'events


    Private Function GetConfigureCount() As Short

        ' Any exception is swallowed, and the function then ends without a Return, so the caller
        ' gets the Short default of 0.
        Try
            ' Nothing is counted unless an edit is pending, so a freshly refreshed control reports
            ' 0 even before any cell is compared.
            If m_IsEdited = False Then
                Return CShort(0)
            End If

            Dim iRow As Integer
            Dim i As Integer
            Dim j As Integer
            Dim countcn As Short
            Dim count As Short
            count = 0

            With Me
                countcn = 0
                'Only add if there are any changes in the buckets being sent
                For i = 0 To 7
                    For j = 0 To 2
                        ' The first index (0..2) picks one of the three value sets and the second
                        ' (0..7) picks the bucket, which is the layout RefreshFromArray fills.
                        If LimitUniNow(j, i) <> LimitUniVal(j, i) Then
                            countcn = CShort(countcn + 1)
                        End If
                    Next
                Next
                ' Each of the four two-dimensional pairs can add at most 3 x 8 = 24. The queue
                ' arrays below add at most 3 x 4 x 8 = 96, so the total peaks at 4 x 24 + 96 = 192
                ' and stays well within Short.
                count = CShort(count + countcn)
                countcn = 0
                For i = 0 To 7
                    For j = 0 To 2
                        If LimitMultiNow(j, i) <> LimitMultiVal(j, i) Then
                            countcn = CShort(countcn + 1)
                        End If
                    Next
                Next
                count = CShort(count + countcn)
                countcn = 0
                For i = 0 To 7
                    For j = 0 To 2
                        If LimitBroadNow(j, i) <> LimitBroadVal(j, i) Then
                            countcn = CShort(countcn + 1)
                        End If
                    Next
                Next
                count = CShort(count + countcn)
                countcn = 0
                For i = 0 To 7
                    For j = 0 To 2
                        If InRateLimitNow(j, i) <> InRateLimitVal(j, i) Then
                            countcn = CShort(countcn + 1)
                        End If
                    Next
                Next
                count = CShort(count + countcn)
                countcn = 0
                For i = 0 To 7
                    For j = 0 To 2
                        For iRow = 0 To 3
                            ' The middle index (0..3) selects one of four queue limits per set.
                            ' For example, LimitQueueNow(1, 3, 5) is set 2, queue 3, bucket 5.
                            If LimitQueueNow(j, iRow, i) <> LimitQueueVal(j, iRow, i) Then
                                countcn = CShort(countcn + 1)
                            End If
                        Next
                    Next
                Next

                count = CShort(count + countcn)
            End With

            ' The result is the number of differing cells, not the number of changed groups.
            ' Editing one bucket in all three uni sets therefore returns 3.
            Return count
        Catch
            'do nothing
        End Try

    End Function

    ''' <summary>
    ''' Compares the same pairs as GetConfigureCount with the operands swapped. Because &lt;&gt; is
    ''' symmetric, it yields the same total for the same state. Unlike GetConfigureCount it has no
    ''' Try, so an exception reaches the caller.
    ''' </summary>
    Private Function GetUndoCount() As Short

        Dim count As Short
        Dim i As Integer
        Dim j As Integer

        If m_IsEdited = False Then Return CShort(0)

        Dim countcn As Short

        With Me
            count = 0
            countcn = 0
            'Only add if there are any changes in the Vals
            For i = 0 To 7
                For j = 0 To 2
                    If LimitUniVal(j, i) <> LimitUniNow(j, i) Then
                        countcn = CShort(countcn + 1)
                    End If
                Next
            Next
            count = CShort(count + countcn)
            countcn = 0

            For i = 0 To 7
                For j = 0 To 2
                    If LimitMultiVal(j, i) <> LimitMultiNow(j, i) Then
                        countcn = CShort(countcn + 1)
                    End If
                Next
            Next
            count = CShort(count + countcn)
            countcn = 0

            For i = 0 To 7
                For j = 0 To 2
                    If LimitBroadVal(j, i) <> LimitBroadNow(j, i) Then
                        countcn = CShort(countcn + 1)
                    End If
                Next
            Next
            count = CShort(count + countcn)
            countcn = 0

            For i = 0 To 7
                For j = 0 To 2
                    If InRateLimitVal(j, i) <> InRateLimitNow(j, i) Then
                        countcn = CShort(countcn + 1)
                    End If
                Next
            Next
            count = CShort(count + countcn)
            countcn = 0

            ' iTemp walks the four queue rows, matching the iRow loop in GetConfigureCount.
            For i = 0 To 7
                For j = 0 To 2
                    Dim iTemp As Integer
                    For iTemp = 0 To 3
                        If LimitQueueVal(j, iTemp, i) <> LimitQueueNow(j, iTemp, i) Then
                            countcn = CShort(countcn + 1)
                        End If
                    Next
                Next
            Next
            ' Zero means no cell differs, for example right after RefreshFromArray has copied
            ' every Val into its Now.
            count = CShort(count + countcn)

            Return count
        End With
    End Function

#Region "Datapoint interface "

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone

        Try

            ' Results that arrive when no edit is pending are ignored entirely.
            If m_IsEdited = True Then
                Select Case Result
                    ' A failed configure keeps m_IsEdited set, so the edits stay pending and
                    ' RefreshFromArray keeps skipping updates.
                    Case ConfigureResult.fail
                        'no changes
                    Case ConfigureResult.success
                        ' Clearing the flag allows the next RefreshFromArray to load the confirmed
                        ' device values into both array sets.
                        m_IsEdited = False

                    Case ConfigureResult.ReadNeeded
                        ' A read-needed result drops the newest undo values and indices entries,
                        ' and the edited flag stays set.
                        If UndoValuesCollection.Count > 0 Then
                            ' The Count > 0 check avoids removing from an empty collection. The
                            ' values and indices entries are removed together so both collections
                            ' keep the same length.
                            UndoValuesCollection.Remove(UndoValuesCollection.Count)
                            UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                        End If
                End Select
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".ConfigureDone")
        End Try

    End Sub

    ''' <summary>
    ''' Hands the caller the newest stored values and their array indices through the ByRef
    ''' parameters and removes them from both collections.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo

        Try
            ' Both outputs are reset first, so the caller receives Nothing for each when there is
            ' nothing to undo.
            Values = Nothing
            ArrayIndices = Nothing
            If UndoValuesCollection.Count > 0 Then
                ' Position Count is the newest entry, matching what ConfigureDone removes for a
                ' read-needed result.
                Values = CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)

                ' This assumes UndoIndicesCollection holds as many entries as
                ' UndoValuesCollection. A shorter indices collection would throw here after the
                ' values entry was already removed.
                ArrayIndices = CType(UndoIndicesCollection.Item(UndoIndicesCollection.Count), System.Array)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' Clearing the flag re-enables RefreshFromArray, so the next refresh shows the
                ' device state after the undo.
                m_IsEdited = False
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Undo")
        End Try

    End Sub

    ''' <summary>
    ''' Each element of GroupData, fetched at one of the class's index constants, is itself an
    ''' array. The per-bucket arrays must hold at least eight entries (0..7), and the override array
    ''' must hold at least one.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray

        Try
            'Does not update if dialog is being edited or is disabled
            If Enabled = False OrElse m_IsEdited = True Then Exit Sub

            ' A missing payload leaves every array and the display unchanged.
            If GroupData Is Nothing Then Exit Sub

            ' The three uni, multi, broad and in-rate arrays, numbered 1 to 3, become rows 0 to 2
            ' of their two-dimensional Val arrays in the loop below.
            Dim LimitUni1 As System.Array = CType(GroupData.GetValue(LimitUni1Index), System.Array)
            Dim LimitUni2 As System.Array = CType(GroupData.GetValue(LimitUni2Index), System.Array)
            Dim LimitUni3 As System.Array = CType(GroupData.GetValue(LimitUni3Index), System.Array)
            Dim LimitMulti1 As System.Array = CType(GroupData.GetValue(LimitMulti1Index), System.Array)
            Dim LimitMulti2 As System.Array = CType(GroupData.GetValue(LimitMulti2Index), System.Array)
            Dim LimitMulti3 As System.Array = CType(GroupData.GetValue(LimitMulti3Index), System.Array)
            Dim LimitBroad1 As System.Array = CType(GroupData.GetValue(LimitBroad1Index), System.Array)
            Dim LimitBroad2 As System.Array = CType(GroupData.GetValue(LimitBroad2Index), System.Array)
            Dim LimitBroad3 As System.Array = CType(GroupData.GetValue(LimitBroad3Index), System.Array)
            Dim InRateLimit1 As System.Array = CType(GroupData.GetValue(InRateLimit1Index), System.Array)
            Dim InRateLimit2 As System.Array = CType(GroupData.GetValue(InRateLimit2Index), System.Array)
            Dim InRateLimit3 As System.Array = CType(GroupData.GetValue(InRateLimit3Index), System.Array)
            ' For the LimitXY arrays, X minus one gives the set index and Y gives the queue row.
            ' For example, Limit23 fills LimitQueueVal(1, 3, i).
            Dim Limit10 As System.Array = CType(GroupData.GetValue(Limit10Index), System.Array)
            Dim Limit11 As System.Array = CType(GroupData.GetValue(Limit11Index), System.Array)
            Dim Limit12 As System.Array = CType(GroupData.GetValue(Limit12Index), System.Array)
            Dim Limit13 As System.Array = CType(GroupData.GetValue(Limit13Index), System.Array)
            Dim Limit20 As System.Array = CType(GroupData.GetValue(Limit20Index), System.Array)
            Dim Limit21 As System.Array = CType(GroupData.GetValue(Limit21Index), System.Array)
            Dim Limit22 As System.Array = CType(GroupData.GetValue(Limit22Index), System.Array)
            Dim Limit23 As System.Array = CType(GroupData.GetValue(Limit23Index), System.Array)
            Dim Limit30 As System.Array = CType(GroupData.GetValue(Limit30Index), System.Array)
            Dim Limit31 As System.Array = CType(GroupData.GetValue(Limit31Index), System.Array)
            Dim Limit32 As System.Array = CType(GroupData.GetValue(Limit32Index), System.Array)
            Dim Limit33 As System.Array = CType(GroupData.GetValue(Limit33Index), System.Array)

            Dim EtherType As System.Array = CType(GroupData.GetValue(EtherTypeIndex), System.Array)
            Dim EtherTypeOverride As System.Array = CType(GroupData.GetValue(EtherTypeOverrideIndex), System.Array)

            Dim i As Integer
            For i = 0 To 7
                ' Every value is stored as a String, so the count functions compare text rather
                ' than numbers.
                LimitUniVal(0, i) = CType(LimitUni1(i), String)
                LimitUniVal(1, i) = CType(LimitUni2(i), String)
                LimitUniVal(2, i) = CType(LimitUni3(i), String)
                LimitMultiVal(0, i) = CType(LimitMulti1(i), String)
                LimitMultiVal(1, i) = CType(LimitMulti2(i), String)
                LimitMultiVal(2, i) = CType(LimitMulti3(i), String)
                LimitBroadVal(0, i) = CType(LimitBroad1(i), String)
                LimitBroadVal(1, i) = CType(LimitBroad2(i), String)
                LimitBroadVal(2, i) = CType(LimitBroad3(i), String)
                InRateLimitVal(0, i) = CType(InRateLimit1(i), String)
                InRateLimitVal(1, i) = CType(InRateLimit2(i), String)
                InRateLimitVal(2, i) = CType(InRateLimit3(i), String)
                LimitQueueVal(0, 0, i) = CType(Limit10(i), String)
                LimitQueueVal(0, 1, i) = CType(Limit11(i), String)
                LimitQueueVal(0, 2, i) = CType(Limit12(i), String)
                LimitQueueVal(0, 3, i) = CType(Limit13(i), String)
                LimitQueueVal(1, 0, i) = CType(Limit20(i), String)
                LimitQueueVal(1, 1, i) = CType(Limit21(i), String)
                LimitQueueVal(1, 2, i) = CType(Limit22(i), String)
                LimitQueueVal(1, 3, i) = CType(Limit23(i), String)
                LimitQueueVal(2, 0, i) = CType(Limit30(i), String)
                LimitQueueVal(2, 1, i) = CType(Limit31(i), String)
                LimitQueueVal(2, 2, i) = CType(Limit32(i), String)
                LimitQueueVal(2, 3, i) = CType(Limit33(i), String)
            Next

            Dim j As Integer
            ' Copying Val into Now makes both count functions return 0 until the user edits again.
            For i = 0 To 7
                For j = 0 To 2
                    LimitUniNow(j, i) = LimitUniVal(j, i)
                    LimitMultiNow(j, i) = LimitMultiVal(j, i)
                    LimitBroadNow(j, i) = LimitBroadVal(j, i)
                    InRateLimitNow(j, i) = InRateLimitVal(j, i)
                    Dim k As Integer
                    For k = 0 To 3
                        LimitQueueNow(j, k, i) = LimitQueueVal(j, k, i)
                    Next
                Next
            Next

            'Refresh eth types
            For i = 0 To 7
                ' Ether types are kept only in EtherTypeVal, with no Now copy, so they never add
                ' to the configure or undo counts.
                EtherTypeVal(i) = CType(EtherType(i), String)
            Next
            ' Only the first element of the override array is read.
            EtherTypeOverrideVal = CType(EtherTypeOverride(0), String)

            ' Redraw runs only after both array sets and the ether-type values are loaded, so the
            ' display reflects a consistent state.
            Redraw()

        Catch ex As Exception
            ' Errors are reported through PassError with the control name plus a fixed suffix as
            ' context, and the arrays keep whatever was assigned before the failure.
            RaiseEvent PassError(ex, Name & ".UpdateArrays")
        End Try

    End Sub

#End Region
    'combine 0-1
    'combine 2-4
    'combine 5-7
    'always show ET in 5-7
    Private Sub ChangeBucketLabels(ByVal EtherType As String)
        ' Any exception while setting labels is swallowed, which leaves the labels partly updated.
        Try
            ' Both conditions must hold for the 0-1, 2-4, 5-7 grouping. For example, unit option 1
            ' with firmware 31 takes this branch, while firmware 32 or unit option 2 takes the
            ' Else branch.
            If m_UnitOption < 2 AndAlso m_FirmwareVersion < 32 Then
                lbl01a.Text = "0-1"
                lbl01b.Text = "0-1"
                lbl01c.Text = "0-1"
                lbl23a.Text = "2-4"
                lbl23b.Text = "2-4"
                lbl23c.Text = "2-4"
                lbl45a.Text = "5-7"
                lbl45b.Text = "5-7"
                lbl45c.Text = "5-7"
                lbl67a.Text = "EType"
                lbl67b.Text = "EType"
                lbl67c.Text = "EType"
            Else
                ' The a, b and c copies of each label are set alike so the three columns always
                ' show the same bucket grouping. In this layout the ether-type marker shares the
                ' last label with buckets 6-7.
                lbl01a.Text = "0-1"
                lbl01b.Text = "0-1"
                lbl01c.Text = "0-1"
                lbl23a.Text = "2-3"
                lbl23b.Text = "2-3"
                lbl23c.Text = "2-3"
                lbl45a.Text = "4-5"
                lbl45b.Text = "4-5"
                lbl45c.Text = "4-5"
                lbl67a.Text = "6-7,ET"
                lbl67b.Text = "6-7,ET"
                lbl67c.Text = "6-7,ET"
            End If

        Catch

        End Try
    End Sub

End Class
