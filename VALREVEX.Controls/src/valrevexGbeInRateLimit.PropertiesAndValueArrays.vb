' Exposes the control's designer properties and builds the matching pair of arrays that report
' which table cells differ from their stored values. GetValueArray and GetIndicesArray walk the
' same five tables in the same order: unicast, multicast, broadcast and in-rate limits, then the
' per-queue limits. Each pass compares a "Now" cell with its "Val" counterpart, so the nth value
' always lines up with the nth index row. Both methods return Nothing unless m_IsEdited is set.
' The remaining members satisfy the datapoint control interfaces, reporting the control type,
' group index, edit state, configure count and undo count.
Imports System.ComponentModel

Partial Public Class valrevexGbeInRateLimit
	Inherits System.Windows.Forms.UserControl
	Implements DatapointCustomControl

    ''' <summary>
    ''' The setter narrows the value with CShort, so any value outside the Short range throws an
    ''' OverflowException instead of being stored.
    ''' </summary>
    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = CShort(value)
        End Set
    End Property

    <Description("Ethernet Port"), Category("_VistaNET")> _
    Public Property Port() As Integer
        Get
            Port = m_Port
        End Get
        Set(ByVal value As Integer)
            ' A value of 10 is stored as 8, so setting Port to 10 reads back as 8; every other
            ' value is kept unchanged.
            If value = 10 Then
                m_Port = 8
            Else
                m_Port = value
            End If
            ' m_inhibit is raised on every assignment, even when the port is unchanged, and is
            ' always set before the redraw runs.
            m_inhibit = True
            Redraw()
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            ' This is a direct alias of IsNotActive, and only the setter forces a redraw.
            Return IsNotActive
        End Get
        Set(ByVal value As Boolean)
            IsNotActive = value
            Redraw()
        End Set
    End Property

    ''' <summary>
    ''' FirmwareVersion and UnitOption are plain stores, with no validation and no redraw.
    ''' </summary>
    Public Property FirmwareVersion() As Integer
        Get
            Return m_FirmwareVersion
        End Get
        Set(ByVal value As Integer)
            m_FirmwareVersion = value
        End Set
    End Property

    Public Property UnitOption() As Integer
        Get
            Return m_UnitOption
        End Get
        Set(ByVal value As Integer)
            m_UnitOption = value
        End Set
    End Property

	''' <summary>
	''' Values receives only the changed cells, in pass order, and GetIndicesArray must keep exactly
	''' the same order so each value can be paired with its index row.
	''' </summary>
	Public Sub GetValueArray(ByRef Values As System.Array)
        Dim idxDat, i, j, k As Integer 'Array indices
        Dim DatapointItems As Object
        Dim objTempObj As Object


        If m_IsEdited Then
            ' The capacity is 192 because the four 3x8 tables give 96 cells and the 3x4x8 queue
            ' table gives 96 more, so even a fully changed control cannot overflow the buffer.
            DatapointItems = System.Array.CreateInstance(System.Type.GetType("System.Object"), 192)
            idxDat = 0    'Starts at 0

            ' A cell is included only when its Now and Val entries compare unequal.
            For i = 0 To 2
                For j = 0 To 7
                    If LimitUniNow(i, j) <> LimitUniVal(i, j) Then
                        DatapointItems.SetValue(LimitUniNow(i, j), idxDat)
                        idxDat = idxDat + 1
                    End If

                Next j
            Next i

            For i = 0 To 2
                For j = 0 To 7
                    If LimitMultiNow(i, j) <> LimitMultiVal(i, j) Then
                        DatapointItems.SetValue(LimitMultiNow(i, j), idxDat)
                        idxDat = idxDat + 1
                    End If
                Next j
            Next i

            For i = 0 To 2
                For j = 0 To 7
                    If LimitBroadNow(i, j) <> LimitBroadVal(i, j) Then
                        DatapointItems.SetValue(LimitBroadNow(i, j), idxDat)
                        idxDat = idxDat + 1
                    End If
                Next j
            Next i

            For i = 0 To 2
                For j = 0 To 7
                    If InRateLimitNow(i, j) <> InRateLimitVal(i, j) Then
                        DatapointItems.SetValue(InRateLimitNow(i, j), idxDat)
                        idxDat = idxDat + 1
                    End If
                Next j
            Next i

            ' The queue table is three-dimensional, and k is the innermost loop, so cells are
            ' emitted in i, then j, then k order.
            For i = 0 To 2
                For j = 0 To 3
                    For k = 0 To 7
                        If LimitQueueNow(i, j, k) <> LimitQueueVal(i, j, k) Then
                            DatapointItems.SetValue(LimitQueueNow(i, j, k), idxDat)
                            idxDat = idxDat + 1
                        End If
                    Next k
                Next j
            Next i

            ' The result is trimmed to the idxDat entries actually filled. For example, two
            ' changed cells give a two-element array. When m_IsEdited is set but no cell differs,
            ' the result is an empty array, not Nothing.
            Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), idxDat)

            For i = 0 To idxDat - 1
                objTempObj = DatapointItems.getValue(i)
                Values.SetValue(objTempObj, i)
            Next i
        Else
            Values = Nothing
        End If
    End Sub


    ''' <summary>
    ''' Each output row holds a datapoint index in column 0 and the element offset within that
    ''' datapoint in column 1.
    ''' </summary>
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Dim idxPt, idxVal, i, j, p, k As Integer ' as the array indices
        Dim DatapointIndices As Object

        If m_IsEdited Then
            ' This uses the same 192-row capacity as GetValueArray, with one row per possible
            ' changed cell.
            DatapointIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), 192, 2)
            idxVal = 0

            For i = 0 To 2

                ' Each row i of a 3x8 table belongs to its own datapoint, so p is chosen per row
                ' and j becomes the offset.
                Select Case i
                    Case 0
                        p = LimitUni1Index
                    Case 1
                        p = LimitUni2Index
                    Case Else 'Case 2
                        p = LimitUni3Index
                End Select

                For j = 0 To 7
                    If LimitUniNow(i, j) <> LimitUniVal(i, j) Then
                        ' two dimensional, so two index points needed
                        DatapointIndices.SetValue(p, idxVal, 0)
                        DatapointIndices.SetValue(j, idxVal, 1)
                        idxVal = idxVal + 1
                    End If
                Next j
            Next i
            ' The multicast pass mirrors the unicast pass, using its own three datapoint indices.
            For i = 0 To 2

                Select Case i
                    Case 0
                        p = LimitMulti1Index
                    Case 1
                        p = LimitMulti2Index
                    Case Else 'Case 2
                        p = LimitMulti3Index
                End Select

                For j = 0 To 7
                    If LimitMultiNow(i, j) <> LimitMultiVal(i, j) Then
                        ' two dimensional, so two index points needed
                        DatapointIndices.SetValue(p, idxVal, 0)
                        DatapointIndices.SetValue(j, idxVal, 1)
                        idxVal = idxVal + 1
                    End If
                Next j
            Next i
            ' The broadcast pass follows the same row-to-datapoint mapping.
            For i = 0 To 2

                Select Case i
                    Case 0
                        p = LimitBroad1Index
                    Case 1
                        p = LimitBroad2Index
                    Case Else 'Case 2
                        p = LimitBroad3Index
                End Select

                For j = 0 To 7
                    If LimitBroadNow(i, j) <> LimitBroadVal(i, j) Then
                        ' two dimensional, so two index points needed
                        DatapointIndices.SetValue(p, idxVal, 0)
                        DatapointIndices.SetValue(j, idxVal, 1)
                        idxVal = idxVal + 1
                    End If
                Next j
            Next i
            ' The in-rate limit pass is the last of the 3x8 tables and comes before the queue
            ' table, just as it does in GetValueArray.
            For i = 0 To 2

                Select Case i
                    Case 0
                        p = InRateLimit1Index
                    Case 1
                        p = InRateLimit2Index
                    Case Else 'Case 2
                        p = InRateLimit3Index
                End Select

                For j = 0 To 7
                    If InRateLimitNow(i, j) <> InRateLimitVal(i, j) Then
                        ' two dimensional, so two index points needed
                        DatapointIndices.SetValue(p, idxVal, 0)
                        DatapointIndices.SetValue(j, idxVal, 1)
                        idxVal = idxVal + 1
                    End If
                Next j
            Next i

            ' In the queue table each (i, j) pair maps to a separate datapoint, and k is the
            ' offset. For example, a change at LimitQueueNow(1, 2, 5) produces the row
            ' (Limit22Index, 5).
            For i = 0 To 2
                For j = 0 To 3
                    Select Case i
                        Case 0
                            Select Case j
                                Case 0
                                    p = Limit10Index
                                Case 1
                                    p = Limit11Index
                                Case 2
                                    p = Limit12Index
                                Case Else 'Case 3
                                    p = Limit13Index
                            End Select
                        Case 1
                            Select Case j
                                Case 0
                                    p = Limit20Index
                                Case 1
                                    p = Limit21Index
                                Case 2
                                    p = Limit22Index
                                Case Else 'Case 3
                                    p = Limit23Index
                            End Select
                        Case Else 'Case 2
                            Select Case j
                                Case 0
                                    p = Limit30Index
                                Case 1
                                    p = Limit31Index
                                Case 2
                                    p = Limit32Index
                                Case Else 'Case 3
                                    p = Limit33Index
                            End Select
                    End Select
                    For k = 0 To 7
                        If LimitQueueNow(i, j, k) <> LimitQueueVal(i, j, k) Then
                            DatapointIndices.SetValue(p, idxVal, 0)
                            DatapointIndices.SetValue(k, idxVal, 1)
                            idxVal = idxVal + 1
                        End If
                    Next k
                Next j
            Next i

            ' The result is trimmed to idxVal rows, and since idxVal grows under the same
            ' conditions as idxDat, this row count equals the length of the value array.
            ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), idxVal, 2)
            For idxPt = 0 To idxVal - 1
                ArrayIndices.SetValue(DatapointIndices.getValue(idxPt, 0), idxPt, 0)
                ArrayIndices.SetValue(DatapointIndices.getValue(idxPt, 1), idxPt, 1)
            Next idxPt
        Else
            ArrayIndices = Nothing
        End If
    End Sub

	''' <summary>
	''' These events fulfil the interface contracts; OnValueChange and PassError are private, so
	''' outside code reaches them only through the interfaces.
	''' </summary>
	Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
	Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
	Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' This always reports GbeInRateLimit, whatever the control's state.
    ''' </summary>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.GbeInRateLimit
        End Get
    End Property

    ''' <summary>
    ''' This returns the same grpindex that valrevexGrpIndex sets, widened back from Short.
    ''' </summary>
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = grpindex
        End Get
    End Property

    ''' <summary>
    ''' This same flag decides whether the two array methods return data or Nothing.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored, and the count comes entirely from GetConfigureCount.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' An empty collection returns 0 before any indexing is attempted.
            If UndoValuesCollection.Count = 0 Then
                Return 0
            End If
            ' This returns the Length of the entry at position Count, converted to Short.
            Return CShort(UndoValuesCollection(UndoValuesCollection.Count).Length)
        End Get
    End Property
End Class
