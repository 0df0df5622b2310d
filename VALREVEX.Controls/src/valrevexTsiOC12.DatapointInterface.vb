' Binds a table of seven 28-cell VT rows, six CbwSlot entries and twelve SpePort entries to a
' unit's datapoint group. Each entry has a Val copy (last received) and a Now copy (pending edit).
' Init resolves the group positions by name. RefreshFromArray then fills both copies unless an
' edit is pending, while SetValue changes only the Now copies, marks the control edited and raises
' OnValueChange. Configure turns each Now/Val difference into value and index arrays for the
' caller and pushes matching undo arrays, which ConfigureDone pops on failure and Undo hands back.
' GetConfigureCount and GetUndoCount size those arrays and also fill BulkConfig and BulkUndo, so
' they must run before the write loops that read them.
Imports VALREVEX.Service.Extensions

Partial Public Class valrevexTsiOC12
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    '''<summary>The datapoint name from units.xml this control binds to</summary>
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to"), System.ComponentModel.Category("_VistaNET")>
    Public Property valrevexDpName() As String
        Get
            Return dpname
        End Get
        Set(ByVal Value As String)
            dpname = Value
        End Set
    End Property
    '''<summary>The subscription group index for this datapoint</summary>
    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Description("The subscription group index for this datapoint"), System.ComponentModel.Category("_VistaNET")>
    Public Property valrevexGrpIndex() As Integer
        Get
            ' The group index is 1-based here; Init subtracts one before looking datapoints up, so
            ' the default 0 becomes group -1.
            Return grpindex
        End Get
        Set(ByVal Value As Integer)
            grpindex = Value
        End Set
    End Property

    ''' <summary>
    ''' Always hands back Nothing, as GetIndicesArray does for indices.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Values = Nothing
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' OnValueChange is raised by SetValue after each accepted edit; PassError carries exceptions
    ''' caught below, tagged with the control name and the method.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.TsiTable
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Me.m_IsEdited
        End Get
    End Property

    ''' <summary>
    ''' BothSides is ignored; the count comes from GetConfigureCount, which also rebuilds BulkConfig
    ''' as a side effect.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Reports the length of the undo value array at position Count, the one Configure
            ' pushed last, or 0 when none is stored.
            If UndoValuesCollection.Count = 0 Then
                Return 0
            Else
                Return CType(UndoValuesCollection.Item(UndoValuesCollection.Count), System.Array).Length
            End If
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Dim indices As System.Array = Nothing
            Try
                ' 214 rows = 7 VT datapoints × 28 cells + 6 CbwSlot cells + 12 SpePort cells,
                ' filled in that order below.
                Dim cnt As Integer = 214
                indices = System.Array.CreateInstance(Type.GetType("System.Int32"), cnt, 2)
                Dim i As Integer = 0
                Dim dp As Integer = 0
                For dp = 0 To 6
                    Dim j As Integer = 0
                    For j = 0 To 27
                        ' Column 0 holds the group position plus one, the 1-based datapoint index
                        ' that SetValue later reduces by one; column 1 holds the cell. Row i is
                        ' dp*28+j, so PortA cell 3 lands in row 31.
                        indices.SetValue(dpIndices(dp) + 1, i, 0)
                        indices.SetValue(j, i, 1)
                        i = i + 1
                    Next
                Next
                'CbwSlot[6]
                Dim cbw As Integer = 0
                For cbw = 0 To 5
                    indices.SetValue(CbwSlotIndex + 1, i, 0)
                    indices.SetValue(cbw, i, 1)
                    i = i + 1
                Next
                'SpePort[12]
                Dim spe As Integer = 0
                For spe = 0 To 11
                    indices.SetValue(SpePortIndex + 1, i, 0)
                    indices.SetValue(spe, i, 1)
                    i += 1
                Next

            Catch ex As Exception
                ' On any failure the caller gets Nothing rather than a partly filled array.
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                indices = Nothing
            End Try

            Return indices
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return &H0
    End Function

    Private ReadOnly Property Access As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.ReadOnly
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' When Obj is Nothing the control is left as it was and no indices are resolved.
            Dim unit As Service.Data.IUnit = Obj
            If unit Is Nothing Then
                Return
            End If

            Enabled = True
            ' The unit's lookups take a 0-based group, so valrevexGrpIndex 1 becomes group 0.
            Dim groupIdx As Integer = grpindex - 1
            dpindex = unit.DatapointIndexByName(groupIdx, dpname)

            Dim dp As Service.Data.IDatapoint = unit.DatapointByName(groupIdx, dpname)
            ' InitDpName names the datapoint that Configure writes bulk codes and the disable flag
            ' to; its position is kept in initdpindex.
            initdpindex = unit.DatapointIndexByName(groupIdx, dp.InitDpName)
            SpePortIndex = unit.DatapointIndexByName(groupIdx, "SpePort")
            CbwSlotIndex = unit.DatapointIndexByName(groupIdx, "CbwSlot")
            ' dpIndices holds the group positions of the seven VT rows: row 0 is the bound
            ' datapoint, rows 1 to 6 are PortA to PortF. Every loop over VtVal and VtNow relies on
            ' this order.
            dpIndices(0) = dpindex
            dpIndices(1) = unit.DatapointIndexByName(groupIdx, "PortA")
            dpIndices(2) = unit.DatapointIndexByName(groupIdx, "PortB")
            dpIndices(3) = unit.DatapointIndexByName(groupIdx, "PortC")
            dpIndices(4) = unit.DatapointIndexByName(groupIdx, "PortD")
            dpIndices(5) = unit.DatapointIndexByName(groupIdx, "PortE")
            dpIndices(6) = unit.DatapointIndexByName(groupIdx, "PortF")

            'OC12-VC DoAllow line
            Array.Clear(DisableVt, 0, DisableVt.Length)
            ' Clearing the disable state and the edited flag here lets the RefreshFromArray call
            ' below overwrite both the Val and Now copies.
            DisableTable = False
            m_IsEdited = False

            If Not Data Is Nothing Then
                RefreshFromArray(Data)
            End If

        Catch ex As Exception
            ' A lookup failure leaves the control disabled, so RefreshFromArray ignores later data
            ' until Init succeeds.
            Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try

    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If GroupData Is Nothing Then Exit Sub
            ' Incoming data is skipped while disabled or while an edit is pending, so the user's
            ' Now values survive until Configure, Cancel or Undo clears the edited flag.
            If (Enabled And Not m_IsEdited) Then
                'set val and now for CBW and SPE combos controls from GroupData and Redraw()
                Dim CbwValues As Array = GroupData.GetValue(CbwSlotIndex)
                For i As Integer = 0 To 5
                    CbwVal(i) = CbwValues.GetValue(i)
                    CbwNow(i) = CbwVal(i)
                Next
                Dim SpeValues As Array = GroupData.GetValue(SpePortIndex)
                For i As Integer = 0 To 11
                    SpeVal(i) = SpeValues.GetValue(i)
                    SpeNow(i) = SpeVal(i)
                Next

                'set val and now for VT controls from GroupData and Redraw()
                Dim ctvalues As System.Array = GroupData.GetValue(dpIndices(0))
                Dim PortA As System.Array = GroupData.GetValue(dpIndices(1))
                Dim PortB As System.Array = GroupData.GetValue(dpIndices(2))
                Dim PortC As System.Array = GroupData.GetValue(dpIndices(3))
                Dim PortD As System.Array = GroupData.GetValue(dpIndices(4))
                Dim PortE As System.Array = GroupData.GetValue(dpIndices(5))
                Dim PortF As System.Array = GroupData.GetValue(dpIndices(6))
                For i As Integer = 0 To 27
                    ' Val and Now are set equal, so after a refresh no cell counts as changed in
                    ' GetConfigureCount or GetUndoCount, and Redraw marks no cell Wheat.
                    VtVal(0, i) = ctvalues.GetValue(i)
                    VtNow(0, i) = VtVal(0, i)
                    VtVal(1, i) = PortA.GetValue(i)
                    VtNow(1, i) = VtVal(1, i)
                    VtVal(2, i) = PortB.GetValue(i)
                    VtNow(2, i) = VtVal(2, i)
                    VtVal(3, i) = PortC.GetValue(i)
                    VtNow(3, i) = VtVal(3, i)
                    VtVal(4, i) = PortD.GetValue(i)
                    VtNow(4, i) = VtVal(4, i)
                    VtVal(5, i) = PortE.GetValue(i)
                    VtNow(5, i) = VtVal(5, i)
                    VtVal(6, i) = PortF.GetValue(i)
                    VtNow(6, i) = VtVal(6, i)
                Next

                bulkcolor = System.Drawing.Color.Gainsboro
                Redraw()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Not m_IsEdited Then Exit Sub

            'OC12-VC DoAllow line
            Array.Clear(DisableVt, 0, DisableVt.Length)
            DisableTable = False

            'set now of VT controls from VtVal and Redraw()
            For i As Integer = 0 To 6
                For j As Integer = 0 To 27
                    ' Copying Val back into Now discards every pending VT, CbwSlot and SpePort
                    ' edit, leaving no differences to configure.
                    VtNow(i, j) = VtVal(i, j)
                Next
            Next

            'set now of CBW and SPE label controls from val and Redraw()
            For i As Integer = 0 To 5
                CbwNow(i) = CbwVal(i)
            Next
            For i As Integer = 0 To 11
                SpeNow(i) = SpeVal(i)
            Next

            'reset .BackColor of vts and bulk labels
            For Each ctrl As Control In pnlTsi.Controls
                ' Only panel controls below TabIndex 202 are recoloured; Reset and ResetData use
                ' the same cutoff.
                If ctrl.TabIndex < 202 Then
                    ctrl.BackColor = Color.Gainsboro
                End If
            Next

            m_IsEdited = False
            Redraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Cancel")
        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ConfigValues = Nothing
        ConfigIndices = Nothing
        ' With no pending edit both output arrays stay Nothing and no undo entry is pushed.
        If Not m_IsEdited Then Exit Sub
        Try
            ' These calls must come before the loops. Besides sizing the arrays they rebuild
            ' BulkConfig and BulkUndo, which the VT loops below read. Each count equals the number
            ' of entries the matching loops write, so the arrays are filled exactly.
            Dim ConfigCount As Integer = GetConfigureCount()
            Dim UndoCount As Integer = GetUndoCount()
            ConfigIndices = System.Array.CreateInstance(Type.GetType("System.Int32"), ConfigCount, 2)
            ConfigValues = System.Array.CreateInstance(Type.GetType("System.Object"), ConfigCount)
            Dim UndoIndices As System.Array = System.Array.CreateInstance(Type.GetType("System.Int32"), UndoCount, 2)
            Dim UndoValues As System.Array = System.Array.CreateInstance(Type.GetType("System.Object"), UndoCount)
            ' CommitCount is the next free row shared by the CbwSlot, SpePort and VT loops, which
            ' keeps entries packed in that order.
            Dim CommitCount As Integer = 0
            Dim i, j As Integer

            For i = 0 To 5
                If (CbwNow(i) <> CbwVal(i)) Then
                    ConfigIndices.SetValue(CbwSlotIndex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                    ConfigIndices.SetValue(i, CommitCount, 1)  'datapoint array index
                    ConfigValues.SetValue(CbwNow(i), CommitCount)  'the requested value
                    CommitCount = CommitCount + 1
                End If
            Next
            For i = 0 To 11
                If (SpeNow(i) <> SpeVal(i)) Then
                    ConfigIndices.SetValue(SpePortIndex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                    ConfigIndices.SetValue(i, CommitCount, 1)  'datapoint array index
                    ConfigValues.SetValue(SpeNow(i), CommitCount)  'the requested value
                    CommitCount = CommitCount + 1
                End If
            Next

            'OC12-VC DoAllow line
            If DisableTable Then
                ' When the whole table is disabled, a single write of 1 to cell 0 of the init
                ' datapoint replaces all VT edits.
                ConfigIndices.SetValue(initdpindex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                ConfigIndices.SetValue(0, CommitCount, 1)  'datapoint array index
                ConfigValues.SetValue(1, CommitCount)  'the requested value
                CommitCount = CommitCount + 1
            Else
                For i = 0 To 6
                    ' 255 means the row has no bulk code. Otherwise one write of the code to cell
                    ' 1 of the init datapoint stands for the whole row, e.g. 250 when row 2
                    ' matched the all-&H7F7F case in GetConfigureCount.
                    If (BulkConfig(i) <> 255) Then
                        ConfigIndices.SetValue(initdpindex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                        ConfigIndices.SetValue(1, CommitCount, 1)  'datapoint array index
                        ConfigValues.SetValue(BulkConfig(i), CommitCount)  'the requested value
                        CommitCount = CommitCount + 1
                    Else
                        For j = 0 To 27
                            If (VtNow(i, j) <> VtVal(i, j)) Then
                                ConfigIndices.SetValue(dpIndices(i), CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                                ConfigIndices.SetValue(j, CommitCount, 1)  'datapoint array index
                                ConfigValues.SetValue(VtNow(i, j), CommitCount)  'the requested value
                                CommitCount = CommitCount + 1
                            End If
                        Next
                    End If
                Next
            End If

            ' The undo pass restarts at row 0 and records the Val side of each difference, in
            ' arrays sized by GetUndoCount.
            CommitCount = 0
            For i = 0 To 5
                If (CbwNow(i) <> CbwVal(i)) Then
                    UndoIndices.SetValue(CbwSlotIndex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                    UndoIndices.SetValue(i, CommitCount, 1)  'datapoint array index
                    UndoValues.SetValue(CbwVal(i), CommitCount)  'the requested value
                    CommitCount = CommitCount + 1
                End If
            Next
            For i = 0 To 11
                If (SpeNow(i) <> SpeVal(i)) Then
                    UndoIndices.SetValue(SpePortIndex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                    UndoIndices.SetValue(i, CommitCount, 1)  'datapoint array index
                    UndoValues.SetValue(SpeVal(i), CommitCount)  'the requested value
                    CommitCount = CommitCount + 1
                End If
            Next
            'OC12-VC
            For i = 0 To 6
                ' BulkUndo is built by GetUndoCount from the VtVal side, so a bulk undo code
                ' describes the row as it was before the edit.
                If (BulkUndo(i) <> 255) Then
                    UndoIndices.SetValue(initdpindex, CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                    UndoIndices.SetValue(1, CommitCount, 1)  'datapoint array index
                    UndoValues.SetValue(BulkUndo(i), CommitCount)  'the requested value
                    CommitCount = CommitCount + 1
                Else
                    For j = 0 To 27
                        If (VtVal(i, j) <> VtNow(i, j)) Then
                            UndoIndices.SetValue(dpIndices(i), CommitCount, 0)  'array index into groupdata array, NOT datapoint index
                            UndoIndices.SetValue(j, CommitCount, 1)  'datapoint array index
                            ' &H8080 sets bits 15 and 7, as SetValue does for edited cells, so a
                            ' stored undo value carries the same flag bits.
                            UndoValues.SetValue(VtVal(i, j) Or &H8080, CommitCount)  'the requested value
                            CommitCount = CommitCount + 1
                        End If
                    Next
                End If
            Next

            ' The undo pair is pushed only after both arrays are complete. ConfigureDone pops it
            ' if the write fails, and Undo pops it when the caller undoes.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Not m_IsEdited Then Exit Sub

            Select Case Result
                Case ConfigureResult.Success
                    ' Val arrays are not updated here; with m_IsEdited now False, the next
                    ' RefreshFromArray copies the written values into both Val and Now.
                    m_IsEdited = False

                    'OC12-VC DoAllow line
                    Array.Clear(DisableVt, 0, DisableVt.Length)
                    DisableTable = False

                    Redraw()

                Case ConfigureResult.Failed
                    ' A failed write removes the undo pair pushed by the matching Configure, while
                    ' the edit stays pending so it can be sent again.
                    If UndoValuesCollection.Count > 0 Then
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If

            End Select
        Catch
        End Try
    End Sub

    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing
            ' Returns the latest undo pair pushed by Configure and drops it from both collections;
            ' with none stored both outputs stay Nothing. Clearing m_IsEdited lets the next
            ' RefreshFromArray replace the Now values.
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection.Item(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection.Item(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                m_IsEdited = False
            End If

        Catch
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Dim vtIndex As Integer = -1
        Try
            ' DatapointIndex is 1-based, matching the +1 in DatapointAndArrayIndices, so it is
            ' reduced by one before comparing with group positions. The VT rows are tested first,
            ' so a position matching a VT row never reaches the SpePort or CbwSlot cases.
            Select Case (DatapointIndex - 1)
                Case dpIndices(0) : vtIndex = 0
                Case dpIndices(1) : vtIndex = 1
                Case dpIndices(2) : vtIndex = 2
                Case dpIndices(3) : vtIndex = 3
                Case dpIndices(4) : vtIndex = 4
                Case dpIndices(5) : vtIndex = 5
                Case dpIndices(6) : vtIndex = 6

                Case SpePortIndex
                    ' SpePort and CbwSlot values are compared in full; an equal value changes
                    ' nothing and raises no event.
                    Dim SpeNowValue As Integer = CType(Value, Integer)
                    If (SpeNow(ArrayIndex) <> SpeNowValue) Then
                        SpeNow(ArrayIndex) = SpeNowValue
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If

                Case CbwSlotIndex
                    Dim CbwNowValue As Integer = CType(Value, Integer)
                    If (CbwNow(ArrayIndex) <> CbwNowValue) Then
                        CbwNow(ArrayIndex) = CbwNowValue
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select

            If (vtIndex >= 0) Then
                Dim NewValue As Integer = CType(Value, Integer)
                ' Only bits &H7F7F are compared, and an accepted value is stored with &H8080 set.
                ' E.g. &H0305 on a cell holding &H8385 matches once masked and is dropped.
                If (Not ((VtNow(vtIndex, ArrayIndex) And &H7F7F) = (NewValue And &H7F7F))) Then
                    VtNow(vtIndex, ArrayIndex) = NewValue Or &H8080
                    Redraw()
                    m_IsEdited = True
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Counts the entries Configure will write and, as a side effect, sets BulkConfig for each VT
    ''' row; returns 0 when no edit is pending or on any exception.
    ''' </summary>
    Private Function GetConfigureCount() As Integer
        Try
            If (Not m_IsEdited) Then Return 0

            Dim ConfigureCount As Integer = 0
            For i As Integer = 0 To 5 ' first for CBW slots
                If (CbwNow(i) <> CbwVal(i)) Then
                    ConfigureCount += 1
                End If
            Next
            For i As Integer = 0 To 11 ' second for SPE ports
                If (SpeNow(i) <> SpeVal(i)) Then
                    ConfigureCount += 1
                End If
            Next

            '********VTs********

            'OC12-VC DoAllow line
            If (DisableTable) Then
                ' A disabled table is sent as one entry and BulkConfig is left untouched, since
                ' Configure does not read it in that case.
                ConfigureCount += 1
            Else

                Dim CommitCount As Integer ' bulk labels commit count
                Dim found As Boolean = False
                Dim same As Boolean = False
                Dim setch_only As Boolean = False
                Dim Ctval As Integer = 0, St As Integer = 0


                For j As Integer = 0 To 6
                    ' 255 marks a row with no bulk code, so Configure writes its changed cells one
                    ' by one.
                    BulkConfig(j) = 255
                Next

                Dim i As Integer = 0, k As Integer = 0
                CommitCount = 0
                found = False
                same = False
                setch_only = False
                St = 0
                Ctval = 0

                For i = 0 To 6

                    CommitCount = 0
                    ' Per row: found stays True only if every cell has all &H7F7F bits set, and
                    ' same becomes True if any cell is exactly &HFFFF. setch_only stays True only
                    ' if every cell has bit 15 set and every changed cell shares cell 0's class
                    ' byte. St sums the low seven bits of all 28 cells.
                    found = True
                    same = False
                    setch_only = True
                    Ctval = VtNow(i, 0) And &H7F00 ' get current class type left byte & 0111 1111
                    St = 0
                    For k = 0 To 27
                        If ((VtNow(i, k) And &H7F7F) <> &H7F7F) Then
                            found = False
                        End If
                        If (VtNow(i, k) = &HFFFF) Then
                            same = True
                        End If
                        If ((VtNow(i, k) And &H8000) = 0) Then ' must all be 1's
                            setch_only = False
                        End If
                        If (VtNow(i, k) <> VtVal(i, k)) Then
                            CommitCount += 1
                            If (VtNow(i, k) And &H7F00) <> Ctval Then
                                setch_only = False
                            End If
                        End If
                        St += (VtNow(i, k) And &H7F) ' sum of bits 0...6
                    Next
                    ' All-&H7F7F with at least one &HFFFF cell collapses the row into code 248 +
                    ' row, e.g. 254 for row 6.
                    If ((found = True) And (same = True)) Then
                        CommitCount = 1
                        BulkConfig(i) = 248 + i
                    ElseIf ((setch_only = True) And (St = 406)) Then
                        CommitCount = 1
                        BulkConfig(i) = i
                        If ((Ctval And &H4000) = &H4000) Then BulkConfig(i) += 8
                        BulkConfig(i) += ((Ctval And &HF00) / &H10) 'Class type
                    End If
                    ' A bulk row counts once; otherwise CommitCount is the number of changed
                    ' cells, matching the per-cell loop in Configure.
                    ConfigureCount += CommitCount
                Next
            End If

            GetConfigureCount = ConfigureCount

        Catch
            Return 0
        End Try
    End Function 'GetConfigureCount()

    Private Function GetUndoCount() As Integer
        Dim UndoCount As Integer
        Try
            'GetUndoCount() : Function to count the number of differences
            'between defined circuits on screen. That is the VtNow() array values
            'with the VtVal() array values. Also builds a BulkUndo array for
            'undos.

            'UndoCount() = # of differences between VtNow and VtVal arrays
            '-----------------------------------------------------------

            If (Not m_IsEdited) Then Return 0
            'reset BulkUndo array
            Dim j As Integer
            For j = 0 To 6
                BulkUndo(j) = 255
            Next


            Dim i As Integer = 0, k As Integer = 0, ChangeCount As Integer = 0, Valcur As Boolean = False, Valcl As Boolean = False, Valvc As Boolean = False, Val As Integer = 0, Setchval As Integer = 0
            UndoCount = 0

            '------------------------------------------------- UndoCount statements
            For i = 0 To 6
                ChangeCount = 0
                ' Valcur holds while every VtVal cell has all &H7F7F bits, and Valvc while every
                ' cell shares cell 0's class byte. Valcl holds while no cell differs between Val
                ' and Now. Unlike GetConfigureCount, these tests look at the Val side and need
                ' neither an &HFFFF cell nor bit 15.
                Valcl = True
                Valcur = True
                Valvc = True
                Val = VtVal(i, 0) And &H7F00
                Setchval = 0
                For k = 0 To 27
                    If ((VtVal(i, k) And &H7F7F) <> &H7F7F) Then
                        Valcur = False
                    End If
                    If ((VtVal(i, k) And &H7F00) <> Val) Then
                        Valvc = False
                    End If
                    If (VtVal(i, k) <> VtNow(i, k)) Then
                        ChangeCount += 1
                        Valcl = False
                    End If
                    Setchval += (VtVal(i, k) And &H7F)
                Next
                ' An unchanged row gets no bulk undo code and contributes a ChangeCount of 0.
                If (Valcl = True) Then
                    Valvc = False
                    Valcur = False
                End If

                If (Valcur = True) Then
                    ChangeCount = 1
                    ' Same code scheme as BulkConfig: 248 + row for an all-&H7F7F row. When
                    ' Setchval reaches 406 the code is row, plus 8 for class bit &H4000, plus the
                    ' &HF00 bits shifted down four.
                    BulkUndo(i) = 248 + i
                ElseIf ((Valvc = True) And (Setchval = 406)) Then
                    ChangeCount = 1
                    BulkUndo(i) = i
                    If ((Val And &H4000) = &H4000) Then BulkUndo(i) += 8
                    BulkUndo(i) += ((Val And &HF00) / &H10) 'Class type
                End If
                UndoCount += ChangeCount
            Next

            ' Each SpePort and CbwSlot difference adds one undo entry, as in Configure.
            For i = 0 To 11
                If (SpeNow(i) <> SpeVal(i)) Then
                    UndoCount += 1
                End If
            Next

            For i = 0 To 5
                If (CbwNow(i) <> CbwVal(i)) Then
                    UndoCount += 1
                End If
            Next

        Catch
            Return 0
        End Try

        GetUndoCount = UndoCount
    End Function 'GetUndoCount()

    ''' <summary>
    ''' After this, Now equals Val everywhere, so nothing counts as changed; m_IsEdited is not
    ''' touched and Redraw is not called.
    ''' </summary>
    Public Sub Reset()
        'reset the val and now arrays for VT, CWB and SPEs, also .Text and .color
        For i As Integer = 0 To 27
            For j As Integer = 0 To 6
                VtVal(j, i) = &H7F7F
                VtNow(j, i) = &H7F7F
            Next
        Next

        For i As Integer = 0 To 5
            CbwVal(i) = &H81S
            CbwNow(i) = &H81S
        Next

        For i As Integer = 0 To 11
            SpeVal(i) = &H7S
            SpeNow(i) = &H7S
        Next

        'reset .Text and .BackColor of vts and bulk labels
        For Each ctrl As Control In pnlTsi.Controls
            If ctrl.TabIndex < 202 Then ' screen out the CBW labels and combo controls
                ctrl.Text = ""
                ctrl.BackColor = Color.Gainsboro
            End If
        Next
        For Each lbl As Label In BulkLabels
            lbl.Text = ""
            lbl.BackColor = Color.Gainsboro
        Next
        For Each lbl As Label In CbwSlotLabels
            lbl.Text = ""
            lbl.BackColor = Color.Gainsboro
        Next
        For Each cmbo As ComboBox In CbwCombos
            cmbo.Text = ""
            cmbo.BackColor = System.Drawing.SystemColors.Window
        Next
    End Sub

    ''' <summary>
    ''' Unlike Reset, only the Val side is set, so any Now value that differs from &amp;H7F7F,
    ''' &amp;H81 or &amp;H7 counts as a change and shows Wheat after the next Redraw.
    ''' </summary>
    Public Sub ResetData()
        'reset the val arrays for VT, CWB and SPEs, also .Text and .color
        For i As Integer = 0 To 27
            For j As Integer = 0 To 6
                VtVal(j, i) = &H7F7F
            Next
        Next

        For i As Integer = 0 To 5
            CbwVal(i) = &H81S
        Next

        For i As Integer = 0 To 11
            SpeVal(i) = &H7S
        Next

        'reset .Text and .BackColor of vts and bulk labels
        For Each ctrl As Control In pnlTsi.Controls
            If ctrl.TabIndex < 202 Then ' screen out the CBW labels and combo controls
                ctrl.Text = ""
                ctrl.BackColor = Color.Gainsboro
            End If
        Next
        For Each lbl As Label In BulkLabels
            lbl.Text = ""
            lbl.BackColor = Color.Gainsboro
        Next
        For Each lbl As Label In CbwSlotLabels
            lbl.Text = ""
            lbl.BackColor = Color.Gainsboro
        Next
        For Each cmbo As ComboBox In CbwCombos
            cmbo.Text = ""
            cmbo.BackColor = System.Drawing.SystemColors.Window
        Next
    End Sub

    Private Sub Redraw(Optional ByVal init As Boolean = False)
        Try
            Dim vtindex As Integer = 0
            Dim vc As Integer = 0
            ' SkipBulk(0) stays False, so the bound datapoint's row is always drawn cell by cell.
            ' Rows 1 to 6 follow the result of DisplayBulk for CbwSlot 0 to 5.
            Dim SkipBulk(6) As Boolean

            For c As Integer = 0 To 5
                DisplayCbwMode(c)
                SkipBulk(c + 1) = DisplayBulk(c)
                DisplayCBW(c)
            Next

            For Each ctrl As Control In pnlTsi.Controls
                ' Cell controls are those below TabIndex 196. TabIndex \ NumOfVTs gives the row
                ' and TabIndex Mod NumOfVTs the cell, so with NumOfVTs at 28, TabIndex 30 is row
                ' 1, cell 2.
                If (ctrl.TabIndex < 192 + 4) Then
                    vtindex = ctrl.TabIndex \ NumOfVTs
                    If (Not SkipBulk(vtindex)) Then
                        vc = ctrl.TabIndex Mod NumOfVTs
                        ctrl.Text = displayVT(VtNow(vtindex, vc), vtindex, vc)
                        If (vtindex > 0) Then 'Not CT
                            ' A row whose CbwSlot value has bit 3 set and bit 0 clear gets 36-wide
                            ' Silver cells. E.g. &H88 And &H9 = &H8 narrows, while the reset value
                            ' &H81 gives &H1 and stays 72 wide.
                            If ((CbwNow(vtindex - 1) And &H9) = &H8) Then
                                ctrl.Width = 36
                                ctrl.BackColor = System.Drawing.Color.Silver
                            Else
                                ctrl.Width = 72
                                ctrl.BackColor = System.Drawing.Color.Gainsboro
                            End If
                        Else
                            ctrl.BackColor = System.Drawing.Color.Gainsboro
                        End If
                        ' Wheat is applied last so a pending change overrides the row colour; the
                        ' &H8080 flag bits are masked out, so a cell differing only in them is not
                        ' marked.
                        If (((VtNow(vtindex, vc)) And &H7F7F) <> ((VtVal(vtindex, vc)) And &H7F7F)) Then
                            ctrl.BackColor = System.Drawing.Color.Wheat
                        End If
                    End If
                End If
            Next
            Exit Sub

        Catch ex As Exception
            RaiseEvent PassError(ex, "OC12.TsiTable")
        End Try
    End Sub

End Class
