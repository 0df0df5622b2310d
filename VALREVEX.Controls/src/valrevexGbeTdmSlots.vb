' Shows and edits which of 24 slots each of four TDM pipes carries, as a 4-by-24 grid of labels
' built in the constructor, and exchanges that state with a datapoint group. Init looks up the six
' datapoints by name, and RefreshFromArray then loads device values into both the Val (last read)
' and Now (being edited) arrays. Context-menu clicks and SetValue change only Now, and Redraw
' repaints every cell from Now, shading each cell that differs from Val. Configure emits just the
' differing cells and pushes their old values onto paired undo stacks, which ConfigureDone and
' Undo pop.
#Region " Imports Statements "
Imports VALREVEX.Service
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions
#End Region

<System.CLSCompliant(False)> _
Partial Public Class valrevexGbeTdmSlots
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Windows Form Generated code "

    ''' <summary>
    ''' Builds the grid after InitializeComponent: column j is the pipe and row i is the slot, and
    ''' TabIndex = 24*j + i is the key that every other method decodes with \ 24 and Mod 24.
    ''' Example: j = 2, i = 5 gives the name AssignedSts3_6, TabIndex 53, Top 6 + 5*12 = 66 and Left
    ''' 115 + 2*109 = 333.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        Dim i As Integer, j As Integer
        For j = 0 To 3
            For i = 0 To 23
                Dim alab As New Label
                Me.Controls.Add(alab)
                alab.Name = "AssignedSts" & (j + 1) & "_" & (i + 1)
                alab.Height = 12
                alab.Width = 102
                alab.Top = 6 + (i * alab.Height)
                alab.Left = 115 + (j * (alab.Width + 7))
                alab.TabIndex = (24 * j) + i
                alab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
                alab.TextAlign = ContentAlignment.MiddleCenter
                alab.BorderStyle = BorderStyle.Fixed3D
                ' Only hover handlers are attached to these labels; editing goes through the
                ' context menu that Redraw attaches to each label.
                AddHandler alab.MouseEnter, AddressOf Me.StsEnter
                AddHandler alab.MouseLeave, AddressOf Me.CellLeave
            Next
        Next

    End Sub

#End Region

#Region " Properties and Members "
    ''' <summary>
    ''' Names that Init passes to DatapointIndexByName to resolve the six positions used by the rest
    ''' of the control.
    ''' </summary>
    Private Const nameTdm1Assign As String = "Tdm1AssignSts"
    Private Const nameTdm2Assign As String = "Tdm2AssignSts"
    Private Const nameTdm3Assign As String = "Tdm3AssignSts"
    Private Const nameTdm4Assign As String = "Tdm4AssignSts"
    Private Const nameNumSlots As String = "NumSlots"
    Private Const namePortMode As String = "PortMode"

    ''' <summary>
    ''' One-based subscription group number: Init reads Groups(grpindex - 1).
    ''' </summary>
    Public grpindex As Short = 0
    Private dpTdm1Assign As IDatapoint = Nothing
    Private dpTdm2Assign As IDatapoint = Nothing
    Private dpTdm3Assign As IDatapoint = Nothing
    Private dpTdm4Assign As IDatapoint = Nothing
    Private dpNumSlots As IDatapoint = Nothing
    Private dpPortMode As IDatapoint = Nothing

    ''' <summary>
    ''' Positions of the datapoints within the group. RefreshFromArray uses them to pick arrays out
    ''' of GroupData, and Configure and GetIndicesArray write them unchanged, while
    ''' DatapointAndArrayIndices adds 1 and SetValue subtracts 1.
    ''' </summary>
    Private Tdm1AssignIndex As Short
    Private Tdm2AssignIndex As Short
    Private Tdm3AssignIndex As Short
    Private Tdm4AssignIndex As Short
    Private NumSlotsIndex As Short
    Private PortModeIndex As Short
    ''' <summary>
    ''' Indexed (pipe, slot). The VB bounds make these 5 by 25, but only pipes 0-3 and slots 0-23
    ''' are used. Val holds what the device last reported and Now holds the edited state; a cell is
    ''' a pending change exactly when the two differ.
    ''' </summary>
    Private TdmAssignStsNow(4, 24) As Boolean
    Private TdmAssignStsVal(4, 24) As Boolean
    ''' <summary>
    ''' Slot count per pipe as converted by dpNumSlots.ValueTag, with the same Val/Now split as the
    ''' assignment arrays.
    ''' </summary>
    Private NumSlotsNow(4) As Integer
    Private NumSlotsVal(4) As Integer
    ''' <summary>
    ''' Converted value of PortMode's first element. Redraw offers the context menu only on slots
    ''' whose zero-based number is below it, StsEnter labels higher slots not applicable, and
    ''' SlotsLeft compares the summed slot counts against it.
    ''' </summary>
    Private PortModeVal As Integer

    ''' <summary>
    ''' Paired stacks of undo records: Configure adds to both together, and ConfigureDone and Undo
    ''' remove the last item of each, so the newest item of one describes the same write as the
    ''' newest item of the other.
    ''' </summary>
    Private UndoIndicesCollection As New Collection
    Private UndoValuesCollection As New Collection

    Private m_IsEdited As Boolean
    Private m_NumChecked(4) As Integer
    Private m_PowerMode As Boolean = True

    Private m_TdmMode As String
    ''' <summary>
    ''' Last limit passed to Clear_Extra_Slots. Starting at 99 means the first call with any smaller
    ''' count runs the clearing loop, which only touches slots from that count up to 23.
    ''' </summary>
    Private nslots As Integer = 99

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    ''' <summary>
    ''' Raised at the end of each refresh that actually loads device data.
    ''' </summary>
    Public Event KickCancel()

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.ATMTDMSlots
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return grpindex
        End Get
    End Property
#End Region

#Region " valrevexGbeTdmSlots Control Interface Properties and Methods "
    ''' <summary>
    ''' Designer-visible alias of grpindex. Set it before Init runs, because Init selects the group
    ''' through it.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), _
            System.ComponentModel.Category("_VistaNET"), _
            System.ComponentModel.Description("The subscription group index for this datapoint")> _
            Public Property valrevexGrpIndex() As Integer
        Get
            Return grpindex
        End Get
        Set(ByVal value As Integer)
            grpindex = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(True), _
            System.ComponentModel.Category("_VistaNET"), _
            System.ComponentModel.Description("Indicates whether or not we are in power user mode")> _
            Public Property valrevexPowerMode() As Boolean
        Get
            Return m_PowerMode
        End Get
        Set(ByVal value As Boolean)
            m_PowerMode = value
        End Set
    End Property

    ''' <summary>
    ''' Read by AnyLeft: CBW-4, CBW-6, CBW-12 and CBW-24 cap the number of displayed assignments at
    ''' 4, 6, 12 and 24, and any other string, including Nothing, gives 24.
    ''' </summary>
    Public Property TdmMode() As String
        Get
            Return m_TdmMode
        End Get
        Set(ByVal value As String)
            m_TdmMode = value
        End Set
    End Property

    ''' <summary>
    ''' Set by the first real change and cleared by Cancel, by a Success or Canceled ConfigureDone,
    ''' or by Undo. RefreshFromArray ignores incoming data while it is set.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ' BothSides is not consulted. The count covers changed assignment cells only, not slot
        ' counts.
        Return GetConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            ' Collection is one-based, so item Count is the newest record, and its Length is the
            ' number of cells the next Undo would restore.
            If UndoValuesCollection.Count = 0 Then Return 0
            Return UndoValuesCollection(UndoValuesCollection.Count).Length
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            ' Allocates 352 rows but fills only the first 100: 96 assignment cells (4 pipes × 24
            ' slots) followed by 4 slot counts. The unused rows keep the Int16 default of zero.
            Dim MaxArrayItems As Integer = 352
            Try
                Dim AnArray As System.Array = _
                    System.Array.CreateInstance(System.Type.GetType("System.Int16"), MaxArrayItems, 2)
                Dim ArrayCount As Integer ' total assignments
                Dim Slot As Integer

                ArrayCount = 0
                ' Tdm 1 Assignment Status datapoints
                For Slot = 0 To 23
                    ' Datapoint indices go out one-based here, and SetValue subtracts 1 before
                    ' matching them, so the two must change together.
                    AnArray(ArrayCount, 0) = Tdm1AssignIndex + 1
                    AnArray(ArrayCount, 1) = Slot
                    ArrayCount += 1
                Next
                ' Tdm 2 Assignment Status datapoints
                For Slot = 0 To 23
                    AnArray(ArrayCount, 0) = Tdm2AssignIndex + 1
                    AnArray(ArrayCount, 1) = Slot
                    ArrayCount += 1
                Next
                ' Tdm 3 Assignment Status datapoints
                For Slot = 0 To 23
                    AnArray(ArrayCount, 0) = Tdm3AssignIndex + 1
                    AnArray(ArrayCount, 1) = Slot
                    ArrayCount += 1
                Next
                ' Tdm 4 Assignment Status datapoints
                For Slot = 0 To 23
                    AnArray(ArrayCount, 0) = Tdm4AssignIndex + 1
                    AnArray(ArrayCount, 1) = Slot
                    ArrayCount += 1
                Next
                ' # slots in each TDM pipe
                For Slot = 0 To 3
                    AnArray(ArrayCount, 0) = NumSlotsIndex + 1
                    AnArray(ArrayCount, 1) = Slot
                    ArrayCount += 1
                Next

                Return (AnArray)
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".DpAndArrayIndices")
                Return (Nothing)
            End Try
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return 0
    End Function

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return (DatapointAccess.Configure)
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim anunit As IUnit = Obj
        Dim agroup As IGroup
        Try
            ' Groups is indexed from zero while grpindex counts from one, so grpindex 1 selects
            ' the first group.
            agroup = anunit.Groups(grpindex - 1)
            Tdm1AssignIndex = agroup.DatapointIndexByName(nameTdm1Assign)
            Tdm2AssignIndex = agroup.DatapointIndexByName(nameTdm2Assign)
            Tdm3AssignIndex = agroup.DatapointIndexByName(nameTdm3Assign)
            Tdm4AssignIndex = agroup.DatapointIndexByName(nameTdm4Assign)
            NumSlotsIndex = agroup.DatapointIndexByName(nameNumSlots)
            PortModeIndex = agroup.DatapointIndexByName(namePortMode)
            dpTdm1Assign = agroup.Datapoints(Tdm1AssignIndex)
            dpTdm2Assign = agroup.Datapoints(Tdm2AssignIndex)
            dpTdm3Assign = agroup.Datapoints(Tdm3AssignIndex)
            dpTdm4Assign = agroup.Datapoints(Tdm4AssignIndex)
            dpNumSlots = agroup.Datapoints(NumSlotsIndex)
            dpPortMode = agroup.Datapoints(PortModeIndex)

            ' Both lines matter for the refresh that follows, because RefreshFromArray does
            ' nothing while the control is edited or disabled.
            m_IsEdited = False
            Me.Enabled = True
            If Not Data Is Nothing Then RefreshFromArray(Data)
        Catch ex As Exception
            ' A failed lookup leaves the control disabled, and every later RefreshFromArray then
            ' skips its update because it requires Me.Enabled.
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Dim Tdm As Integer
        Dim Slot As Integer

        ' Restores Now from Val for every cell and slot count, so the next Redraw shows no
        ' shading. When nothing is edited it does nothing, not even a repaint.
        If m_IsEdited Then
            m_IsEdited = False

            For Tdm = 0 To 3
                For Slot = 0 To 23
                    TdmAssignStsNow(Tdm, Slot) = TdmAssignStsVal(Tdm, Slot)
                Next
                NumSlotsNow(Tdm) = NumSlotsVal(Tdm)
            Next
            Redraw()
        End If
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef ConfigValues As System.Array, ByRef ConfigIndices As System.Array) Implements DatapointCustomControl.Configure
        ' Both outputs stay Nothing when no edit is pending, which is how the caller sees there is
        ' nothing to write.
        ConfigValues = Nothing
        ConfigIndices = Nothing
        Dim Slot As Integer
        Dim ConfigCount As Short
        Dim Index As Integer
        Dim UndoItems As Short
        Dim UndoIndices As System.Array, UndoValues As System.Array
        Try
            If Not m_IsEdited Then Exit Sub
            ' The arrays are sized from the counters, so each loop below must use the same pipe
            ' order and the same difference test as GetConfigureCount and GetUndoCount. A row
            ' written that they did not count would run past the end of the array.
            ConfigCount = GetConfigureCount()
            UndoItems = GetUndoCount()
            ' Each row holds the zero-based datapoint index and the slot. Slot-count changes are
            ' not included.
            ConfigIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), ConfigCount, 2)
            ConfigValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), ConfigCount)
            UndoIndices = System.Array.CreateInstance(System.Type.GetType("System.Int16"), UndoItems, 2)
            UndoValues = System.Array.CreateInstance(System.Type.GetType("System.Object"), UndoItems)

            ' new values to be written
            Index = 0
            For Slot = 0 To 23
                If TdmAssignStsNow(0, Slot) <> TdmAssignStsVal(0, Slot) Then
                    ConfigIndices(Index, 0) = Tdm1AssignIndex
                    ConfigIndices(Index, 1) = Slot
                    If TdmAssignStsNow(0, Slot) Then
                        ' Device values are the strings Assigned and -, the same text that
                        ' RefreshFromArray tests for.
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsNow(1, Slot) <> TdmAssignStsVal(1, Slot) Then
                    ConfigIndices(Index, 0) = Tdm2AssignIndex
                    ConfigIndices(Index, 1) = Slot
                    If TdmAssignStsNow(1, Slot) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsNow(2, Slot) <> TdmAssignStsVal(2, Slot) Then
                    ConfigIndices(Index, 0) = Tdm3AssignIndex
                    ConfigIndices(Index, 1) = Slot
                    If TdmAssignStsNow(2, Slot) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsNow(3, Slot) <> TdmAssignStsVal(3, Slot) Then
                    ConfigIndices(Index, 0) = Tdm4AssignIndex
                    ConfigIndices(Index, 1) = Slot
                    If TdmAssignStsNow(3, Slot) Then
                        ConfigValues(Index) = "Assigned"
                    Else
                        ConfigValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next

            ' original values, kept for undo
            Index = 0
            ' Same walk and order as above, so undo row k describes the same cell as config row k
            ' but carries the value from Val. Example: if zero-based slot 4 of the second pipe is
            ' newly assigned, that row is (Tdm2AssignIndex, 4), with config value Assigned and
            ' undo value -.
            For Slot = 0 To 23
                If TdmAssignStsVal(0, Slot) <> TdmAssignStsNow(0, Slot) Then
                    UndoIndices(Index, 0) = Tdm1AssignIndex
                    UndoIndices(Index, 1) = Slot
                    If TdmAssignStsVal(0, Slot) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsVal(1, Slot) <> TdmAssignStsNow(1, Slot) Then
                    UndoIndices(Index, 0) = Tdm2AssignIndex
                    UndoIndices(Index, 1) = Slot
                    If TdmAssignStsVal(1, Slot) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsVal(2, Slot) <> TdmAssignStsNow(2, Slot) Then
                    UndoIndices(Index, 0) = Tdm3AssignIndex
                    UndoIndices(Index, 1) = Slot
                    If TdmAssignStsVal(2, Slot) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            For Slot = 0 To 23
                If TdmAssignStsVal(3, Slot) <> TdmAssignStsNow(3, Slot) Then
                    UndoIndices(Index, 0) = Tdm4AssignIndex
                    UndoIndices(Index, 1) = Slot
                    If TdmAssignStsVal(3, Slot) Then
                        UndoValues(Index) = "Assigned"
                    Else
                        UndoValues(Index) = "-"
                    End If
                    Index += 1
                End If
            Next
            ' Pushed only after both arrays are complete, so an exception earlier in the method
            ' leaves the stacks unchanged.
            UndoValuesCollection.Add(UndoValues)
            UndoIndicesCollection.Add(UndoIndices)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Configure")
        End Try
    End Sub

    Private Function GetConfigureCount() As Short
        Try
            ' Returns zero when nothing is edited. The count is at most 96, so a Short cannot
            ' overflow.
            If m_IsEdited = False Then Return (0)
            Dim TotalCount As Short = 0
            Dim Count As Short
            Dim Slot As Integer
            Count = 0
            For Slot = 0 To 23
                If (TdmAssignStsNow(0, Slot) <> TdmAssignStsVal(0, Slot)) Then Count += 1
            Next
            TotalCount += Count
            Count = 0
            For Slot = 0 To 23
                If (TdmAssignStsNow(1, Slot) <> TdmAssignStsVal(1, Slot)) Then Count += 1
            Next
            TotalCount += Count
            Count = 0
            For Slot = 0 To 23
                If (TdmAssignStsNow(2, Slot) <> TdmAssignStsVal(2, Slot)) Then Count += 1
            Next
            TotalCount += Count

            Count = 0
            For Slot = 0 To 23
                If (TdmAssignStsNow(3, Slot) <> TdmAssignStsVal(3, Slot)) Then Count += 1
            Next
            TotalCount += Count
            Return TotalCount
        Catch ex As Exception
            Return (0)
        End Try
    End Function

    ''' <summary>
    ''' Uses the same symmetric test as GetConfigureCount, so the two counts are equal and undo rows
    ''' line up one-to-one with config rows.
    ''' </summary>
    Private Function GetUndoCount() As Short
        If m_IsEdited = False Then Return (0)
        Dim TotalCount As Short = 0
        Dim Count As Short
        Dim Slot As Integer

        Count = 0
        For Slot = 0 To 23
            If (TdmAssignStsVal(0, Slot) <> TdmAssignStsNow(0, Slot)) Then Count += 1
        Next
        TotalCount += Count

        Count = 0
        For Slot = 0 To 23
            If (TdmAssignStsVal(1, Slot) <> TdmAssignStsNow(1, Slot)) Then Count += 1
        Next
        TotalCount += Count

        Count = 0
        For Slot = 0 To 23
            If (TdmAssignStsVal(2, Slot) <> TdmAssignStsNow(2, Slot)) Then Count += 1
        Next
        TotalCount += Count

        Count = 0
        For Slot = 0 To 23
            If (TdmAssignStsVal(3, Slot) <> TdmAssignStsNow(3, Slot)) Then Count += 1
        Next
        TotalCount += Count
        Return TotalCount
    End Function

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            ' Ignored when no edit is pending, which includes a second call after the flag was
            ' already cleared.
            If Not m_IsEdited Then Exit Sub
            Select Case Result
                ' A configure that went through (or a canceled one) drops the edited flag but leaves
                ' Now unchanged, so highlighted cells stay until the next refresh replaces them.
                Case ConfigureResult.Canceled, ConfigureResult.Success
                    m_IsEdited = False
                ' On failure the record that Configure just pushed is dropped and m_IsEdited stays
                ' True. Now still holds the edits, so the next Configure rebuilds the same rows.
                Case ConfigureResult.Failed
                    If UndoValuesCollection.Count > 0 Then
                        'Undo values are the current ConfigValues that were just written to a configure
                        UndoValuesCollection.Remove(UndoValuesCollection.Count)
                    End If
                    If UndoIndicesCollection.Count > 0 Then
                        UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ConfigureDone")
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            Values = Nothing
            ArrayIndices = Nothing

            ' Pops the newest pair, last in first out. The returned arrays carry the pre-change
            ' values in the same zero-based index layout that Configure produced. With an empty
            ' stack both outputs stay Nothing.
            If UndoValuesCollection.Count > 0 Then
                Values = UndoValuesCollection(UndoValuesCollection.Count)
                UndoValuesCollection.Remove(UndoValuesCollection.Count)
                ArrayIndices = UndoIndicesCollection(UndoIndicesCollection.Count)
                UndoIndicesCollection.Remove(UndoIndicesCollection.Count)
                ' Clearing the flag lets the next RefreshFromArray load device data again instead
                ' of skipping it.
                m_IsEdited = False
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Undo")
        End Try
    End Sub

    Public Sub GetValueArray(ByRef Values As System.Array)
        ' Collects the changed values in pipe-major, slot-minor order, then the changed slot
        ' counts, into a 352-element scratch array, and copies out exactly IsEnd items. The values
        ' are Booleans from Now, not the Assigned/- strings that Configure sends. Example: changes
        ' at pipe 1 slot 3, pipe 4 slot 0 and pipe 2's count give three items in that order.
        If m_IsEdited Then
            Dim j As Integer
            Dim k As Integer
            Dim IsEnd As Integer

            Dim valarray As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), 352) 'values to be written, in order

            IsEnd = 0
            'if the assign status for a slot is different from what it was originally, add that slot's value to the values to write
            For j = 0 To 3  'for ea Tdm
                For k = 0 To 23  'for ea Slot
                    If TdmAssignStsNow(j, k) <> TdmAssignStsVal(j, k) Then
                        valarray.SetValue(TdmAssignStsNow(j, k), IsEnd)
                        IsEnd += 1
                    End If
                Next
            Next
            For j = 0 To 3
                If NumSlotsNow(j) <> NumSlotsVal(j) Then
                    valarray.SetValue(NumSlotsNow(j), IsEnd)
                    IsEnd += 1
                End If
            Next
            'Redim array of values to be written
            Values = System.Array.CreateInstance(System.Type.GetType("System.Object"), IsEnd)
            For j = 0 To IsEnd - 1
                Values.SetValue(valarray.getValue(j), j)
            Next
        Else
            Values = Nothing
        End If
    End Sub


    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        ' Walks the assignment cells in the same order as the first part of GetValueArray, writing
        ' the raw zero-based datapoint position and the slot for each changed cell. Slot counts
        ' get no row here.
        If m_IsEdited Then
            Dim j As Integer
            Dim k As Integer
            Dim IsEnd As Integer, curdpi As Integer
            ' 126 rows is more than the 96 cells this loop can add.
            Dim IndicesArray As Object = System.Array.CreateInstance(System.Type.GetType("System.Object"), 126, 2)

            IsEnd = 0
            For j = 0 To 3 'Tdm
                Select Case j
                    Case 0
                        curdpi = Tdm1AssignIndex
                    Case 1
                        curdpi = Tdm2AssignIndex
                    Case 2
                        curdpi = Tdm3AssignIndex
                    Case Else
                        curdpi = Tdm4AssignIndex
                End Select
                For k = 0 To 23   'slot
                    If TdmAssignStsNow(j, k) <> TdmAssignStsVal(j, k) Then
                        IndicesArray.SetValue(curdpi, IsEnd, 0)
                        IndicesArray.SetValue(k, IsEnd, 1)
                        IsEnd += 1
                    End If
                Next
            Next

            'Redim array of indices
            ArrayIndices = System.Array.CreateInstance(System.Type.GetType("System.Object"), IsEnd, 2)
            'Each datapoint has indices for actual datapoint and location in array
            For j = 0 To IsEnd - 1
                ArrayIndices.SetValue(IndicesArray.getValue(j, 0), j, 0)
                ArrayIndices.SetValue(IndicesArray.getValue(j, 1), j, 1)
            Next
        Else
            ArrayIndices = Nothing
        End If
    End Sub

    Private Sub RefreshFromArray(ByVal GroupData As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Dim Tdm1AssignArray As Array
        Dim Tdm2AssignArray As Array
        Dim Tdm3AssignArray As Array
        Dim Tdm4AssignArray As Array
        Dim NumSlotsArray As Array
        Dim PortModeArray2 As Array
        Dim Tdm As Integer
        Dim Slot As Integer

        Try
            ' Device data is ignored while an edit is pending, so incoming updates never overwrite
            ' unsent changes. It is also ignored while the control is disabled after a failed
            ' Init.
            If Me.Enabled And Not m_IsEdited AndAlso GroupData IsNot Nothing Then
                'now update "Now" and "Val" statuses
                Tdm1AssignArray = GroupData.GetValue(Tdm1AssignIndex)
                Tdm2AssignArray = GroupData.GetValue(Tdm2AssignIndex)
                Tdm3AssignArray = GroupData.GetValue(Tdm3AssignIndex)
                Tdm4AssignArray = GroupData.GetValue(Tdm4AssignIndex)
                NumSlotsArray = GroupData.GetValue(NumSlotsIndex)

                PortModeArray2 = GroupData.GetValue(PortModeIndex)

                For Slot = 0 To 23 'do this for up to 24 slots
                    TdmAssignStsVal(0, Slot) = (Tdm1AssignArray(Slot) = "Assigned") 'if its assigned than the value will be true (1), if not assigned they value = false (0)
                    TdmAssignStsVal(1, Slot) = (Tdm2AssignArray(Slot) = "Assigned")
                    TdmAssignStsVal(2, Slot) = (Tdm3AssignArray(Slot) = "Assigned")
                    TdmAssignStsVal(3, Slot) = (Tdm4AssignArray(Slot) = "Assigned")
                    TdmAssignStsNow(0, Slot) = TdmAssignStsVal(0, Slot)
                    TdmAssignStsNow(1, Slot) = TdmAssignStsVal(1, Slot)
                    TdmAssignStsNow(2, Slot) = TdmAssignStsVal(2, Slot)
                    TdmAssignStsNow(3, Slot) = TdmAssignStsVal(3, Slot)
                Next

                For Tdm = 0 To 3
                    ' dpNumSlots.ValueTag converts each reported count to the number stored here.
                    ' Now starts equal to Val, so no count shows as changed.
                    NumSlotsVal(Tdm) = dpNumSlots.ValueTag(NumSlotsArray(Tdm)) 'immediate value of numslots = numslotsarray (do this for all 4 Tdms)
                    NumSlotsNow(Tdm) = NumSlotsVal(Tdm)
                Next
                PortModeVal = dpPortMode.ValueTag(CType(PortModeArray2(0), String))

                ' Repaints from the fresh values before raising KickCancel. Both happen only on
                ' this path, so a skipped or failed refresh raises no KickCancel.
                Redraw()
                RaiseEvent KickCancel()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".UpdateArrays")
        End Try

    End Sub

    ''' <summary>
    ''' DatapointIndex is one-based, matching DatapointAndArrayIndices, and Select Case takes the
    ''' first index that equals it. A cell is touched only when its value really changes, so a
    ''' repeated value raises no OnValueChange and leaves IsEdited as it was. Example:
    ''' DatapointIndex = Tdm3AssignIndex + 1, ArrayIndex 7 and Value Assigned set Now(2, 7) and
    ''' shade that label.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            Dim IsAssigned As Boolean
            Select Case DatapointIndex - 1
                Case Tdm1AssignIndex
                    ' Any value other than the exact string Assigned counts as unassigned.
                    IsAssigned = (Value = "Assigned")
                    If TdmAssignStsNow(0, ArrayIndex) <> IsAssigned Then
                        TdmAssignStsNow(0, ArrayIndex) = IsAssigned
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Tdm2AssignIndex
                    IsAssigned = (Value = "Assigned")
                    If TdmAssignStsNow(1, ArrayIndex) <> IsAssigned Then
                        TdmAssignStsNow(1, ArrayIndex) = IsAssigned
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Tdm3AssignIndex
                    IsAssigned = (Value = "Assigned")
                    If TdmAssignStsNow(2, ArrayIndex) <> IsAssigned Then
                        TdmAssignStsNow(2, ArrayIndex) = IsAssigned
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                Case Tdm4AssignIndex
                    IsAssigned = (Value = "Assigned")
                    If TdmAssignStsNow(3, ArrayIndex) <> IsAssigned Then
                        TdmAssignStsNow(3, ArrayIndex) = IsAssigned
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
                ' A slot-count change sets IsEdited but does not appear in Configure's output; it
                ' only shows up through GetValueArray.
                Case NumSlotsIndex
                    ' The comparison is late-bound against the raw Value, and CType then stores it
                    ' as an Integer.
                    If NumSlotsNow(ArrayIndex) <> Value Then
                        NumSlotsNow(ArrayIndex) = CType(Value, Integer)
                        Redraw()
                        m_IsEdited = True
                        RaiseEvent OnValueChange()
                    End If
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    ''' <summary>
    ''' Sets both Val and Now to unassigned with zero counts, so no cell counts as changed. It
    ''' neither repaints nor touches m_IsEdited, so the labels keep their text until the next
    ''' Redraw.
    ''' </summary>
    Public Sub Reset()
        Try
            Dim Tdm As Integer
            Dim Slot As Integer
            For Tdm = 0 To 3
                For Slot = 0 To 23
                    TdmAssignStsVal(Tdm, Slot) = False
                    TdmAssignStsNow(Tdm, Slot) = False
                Next
                NumSlotsVal(Tdm) = 0
                NumSlotsNow(Tdm) = 0
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Reset")
        End Try
    End Sub


    ''' <summary>
    ''' Clears the same state as Reset but reports errors under its own name.
    ''' </summary>
    Public Sub ResetData()
        Try
            Dim Tdm As Integer
            Dim Slot As Integer
            For Tdm = 0 To 3
                For Slot = 0 To 23
                    TdmAssignStsVal(Tdm, Slot) = False
                    TdmAssignStsNow(Tdm, Slot) = False
                Next
                NumSlotsVal(Tdm) = 0
                NumSlotsNow(Tdm) = 0
            Next

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".ResetData")
        End Try
    End Sub

    ''' <summary>
    ''' Repaints each of the 96 grid labels from state. The text is the one-based slot number when
    ''' Now says assigned and - otherwise, Wheat shading marks Now differing from Val, and Tag takes
    ''' the pipe datapoint's Description. Example: TabIndex 77 gives zero-based pipe 3 and slot 5,
    ''' so an assigned cell reads 6.
    ''' </summary>
    Public Sub Redraw()
        Try
            Dim txt As String
            Dim cid As Integer
            Dim slot As Integer

            For Each ctrl As System.Windows.Forms.Control In Controls
                cid = ctrl.TabIndex
                slot = cid \ 24
                ' The branch assumes every control with TabIndex below 96 is a Label. A control of
                ' another type there makes CType throw and ends the whole repaint in the Catch.
                If (cid < 96) Then
                    ' handle Slots
                    cid = cid Mod 24
                    txt = ""
                    Dim lab As Label = CType(ctrl, Label)
                    If TdmAssignStsNow(slot, cid) Then
                        lab.Text = cid + 1
                    Else
                        lab.Text = "-"
                    End If
                    Select Case slot
                        Case 0
                            If Not dpTdm1Assign Is Nothing Then
                                lab.Tag = dpTdm1Assign.Description
                            End If
                        Case 1
                            If Not dpTdm2Assign Is Nothing Then
                                lab.Tag = dpTdm2Assign.Description
                            End If
                        Case 2
                            If Not dpTdm3Assign Is Nothing Then
                                lab.Tag = dpTdm3Assign.Description
                            End If
                        Case 3
                            If Not dpTdm4Assign Is Nothing Then
                                lab.Tag = dpTdm4Assign.Description
                            End If
                    End Select

                    If (TdmAssignStsNow(slot, cid) <> TdmAssignStsVal(slot, cid)) Then
                        lab.BackColor = Color.Wheat
                    Else
                        lab.BackColor = SystemColors.Control
                    End If

                    ' Only slots whose zero-based number is below PortModeVal get the context
                    ' menu. Example: PortModeVal 12 makes slots 1 to 12 editable in every pipe and
                    ' leaves 13 to 24 without a menu; PortModeVal 0 makes nothing editable.
                    If cid < PortModeVal Then
                        lab.ContextMenu = cmSts
                    Else
                        lab.ContextMenu = Nothing
                    End If
                End If
            Next
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Redraw")
        End Try
    End Sub

    ''' <summary>
    ''' Recolors one cell. Labels showing - that are met along the way are reset to the default
    ''' color. The first matching label not showing - is colored Wheat or default by comparing Now
    ''' with Val, and then the search stops. It reads label text that may predate the change, and
    ''' every caller follows with Redraw, which recolors everything from state.
    ''' </summary>
    Private Sub ColorSts(ByVal Tdm As Integer, ByVal Slot As Integer)
        For Each ctrl As System.Windows.Forms.Control In Controls
            If ctrl.TabIndex < 100 AndAlso TypeOf ctrl Is Label Then
                Dim lab As Label = CType(ctrl, Label)
                If Not lab.Text = "-" Then
                    Dim cid As Integer = lab.TabIndex Mod 24
                    Dim tg As Integer = lab.TabIndex \ 24
                    If cid = Slot And tg = Tdm Then
                        If TdmAssignStsNow(Tdm, Slot) <> TdmAssignStsVal(Tdm, Slot) Then
                            lab.BackColor = Color.Wheat
                        Else
                            lab.BackColor = SystemColors.Control
                        End If
                        Exit Sub
                    End If
                Else
                    lab.BackColor = SystemColors.Control
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs just before the menu opens and decides, from the label it was opened on, which items
    ''' are available.
    ''' </summary>
    Private Sub cmSts_Popup(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmSts.Popup
        Dim theControl As System.Windows.Forms.Control
        Dim tbl As ContextMenu
        Dim cid As Integer
        Dim tdm As Integer, slot As Integer


        'The source control is held as a property of the parent context menu
        tbl = CType(sender, System.Windows.Forms.ContextMenu)
        theControl = tbl.SourceControl
        cid = theControl.TabIndex
        Try
            ' Same decoding as the constructor's 24*j + i. For example, 50 gives pipe 2 and slot 2
            ' (zero-based), shown to the user as slot 3.
            Select Case cid
                Case Is < 24
                    tdm = 0
                    slot = cid
                Case Is < 48
                    tdm = 1
                    slot = cid - 24
                Case Is < 72
                    tdm = 2
                    slot = cid - 48
                Case Else
                    tdm = 3
                    slot = cid - 72
            End Select


            ' A label showing a number is assigned and can only be cleared. An empty or - label
            ' can be assigned only if no pipe already carries that slot, the summed device slot
            ' counts fit PortModeVal, and AnyLeft still allows another assignment.
            If (theControl.Text <> "") And (theControl.Text <> "-") Then
                ClearSts.Enabled = True
                ConnectSts.Enabled = False
            Else
                ClearSts.Enabled = False
                ConnectSts.Enabled = ((Not StsAssigned(slot)) And SlotsLeft(tdm) And AnyLeft(tdm, slot, nslots))
            End If


            ' AnyStsAssigned returns True when any cell in any pipe is assigned, so both clearing
            ' items enable as soon as one cell anywhere is assigned.
            ClearTdmSts.Enabled = AnyStsAssigned(tdm)
            ClearAllSts.Enabled = AnyStsAssigned(0) Or AnyStsAssigned(1) Or AnyStsAssigned(2) Or AnyStsAssigned(3)
            ' The caption uses the one-based slot, so zero-based slot 2 reads Assign SPE slot #3.
            ConnectSts.Text = "Assign SPE slot #" & slot + 1

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".cmStsPopup")

        End Try
    End Sub

    ''' <summary>
    ''' Unassigns the single cell the menu was opened on, repaints, and re-derives m_IsEdited
    ''' through checkForConfig, which keeps it True once set. OnValueChange is raised whenever that
    ''' result is True.
    ''' </summary>
    Private Sub ClrSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearSts.Click
        Try
            Dim clrsts As MenuItem
            Dim tbl As ContextMenu
            Dim theControl As System.Windows.Forms.Control
            Dim cid As Integer
            Dim tdm As Integer, slot As Integer


            clrsts = CType(sender, MenuItem)
            ' GetContextMenu and SourceControl recover the grid label the menu was opened on, and
            ' its TabIndex locates the cell.
            tbl = clrsts.GetContextMenu()
            theControl = tbl.SourceControl
            cid = theControl.TabIndex
            Select Case cid
                Case Is < 24
                    tdm = 0
                    slot = cid
                Case Is < 48
                    tdm = 1
                    slot = cid - 24
                Case Is < 72
                    tdm = 2
                    slot = cid - 48
                Case Else
                    tdm = 3
                    slot = cid - 72
            End Select

            TdmAssignStsNow(tdm, slot) = False
            ' Gives immediate shading feedback; Redraw on the following line recomputes the
            ' shading for every cell anyway.
            If (TdmAssignStsNow(tdm, slot) <> TdmAssignStsVal(tdm, slot)) Then
                theControl.BackColor = Color.Wheat
            Else
                theControl.BackColor = SystemColors.Control
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".clrsts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears every slot of the pipe that owns the clicked label, so only the pipe half of the
    ''' TabIndex decoding is needed here.
    ''' </summary>
    Private Sub ClearTdmSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearTdmSts.Click
        Try
            Dim clrsts As MenuItem
            Dim tbl As ContextMenu
            Dim theControl As System.Windows.Forms.Control
            Dim cid As Integer
            Dim tdm As Integer, slot As Integer

            clrsts = CType(sender, MenuItem)
            tbl = clrsts.GetContextMenu()
            theControl = tbl.SourceControl
            cid = theControl.TabIndex        'clear all slots assigned to the tdm
            Select Case cid
                Case Is < 24
                    tdm = 0
                Case Is < 48
                    tdm = 1
                Case Is < 72
                    tdm = 2
                Case Else
                    tdm = 3
            End Select
            For slot = 0 To 23
                TdmAssignStsNow(tdm, slot) = False
                ColorSts(tdm, slot)
            Next
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".clrTdmSts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Clears all 96 cells, whichever label the menu was opened on, and then follows the same
    ''' repaint and flag steps as the single-cell handler.
    ''' </summary>
    Private Sub ClrAllSts_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ClearAllSts.Click
        Try
            Dim clrsts As MenuItem
            Dim tbl As ContextMenu
            Dim theControl As System.Windows.Forms.Control
            Dim cid As Integer
            Dim tdm As Integer, slot As Integer
            clrsts = CType(sender, MenuItem)
            tbl = clrsts.GetContextMenu()
            theControl = tbl.SourceControl
            cid = theControl.TabIndex
            'clear all slots for all tdm pipes
            For tdm = 0 To 3
                For slot = 0 To 23
                    TdmAssignStsNow(tdm, slot) = False
                    ColorSts(tdm, slot)
                Next
            Next
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".clrAllSts_Click")
        End Try
    End Sub

    ''' <summary>
    ''' Assigns the clicked cell without rechecking anything; the checks happen in cmSts_Popup,
    ''' which enables this item only when they pass.
    ''' </summary>
    Private Sub StsSlot_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ConnectSts.Click
        Try
            Dim discsts As MenuItem
            Dim tbl As ContextMenu
            Dim theControl As System.Windows.Forms.Control
            Dim cid As Integer
            Dim tdm As Integer, slot As Integer
            discsts = CType(sender, MenuItem)
            tbl = discsts.GetContextMenu()
            theControl = tbl.SourceControl
            cid = theControl.TabIndex

            Select Case cid
                Case Is < 24
                    tdm = 0
                    slot = cid
                Case Is < 48
                    tdm = 1
                    slot = cid - 24
                Case Is < 72
                    tdm = 2
                    slot = cid - 48
                Case Else
                    tdm = 3
                    slot = cid - 72
            End Select

            TdmAssignStsNow(tdm, slot) = True

            'Color the sts according to whether or not it has been changed from its initial value
            If (TdmAssignStsNow(tdm, slot) <> TdmAssignStsVal(tdm, slot)) Then
                theControl.BackColor = Color.Wheat
            Else
                theControl.BackColor = SystemColors.Control
            End If
            Redraw()
            m_IsEdited = checkForConfig()
            If m_IsEdited Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".StsSlot_Click")
        End Try
    End Sub

    ''' <summary>
    ''' When the permitted count drops below the previous one, unassigns zero-based slots NumSlots
    ''' to 23 in every pipe; raising the count restores nothing. Example: with a previous value of
    ''' 99 and NumSlots 12, zero-based slots 12 to 23 are cleared in all four pipes and 12 is
    ''' stored.
    ''' </summary>
    Public Sub Clear_Extra_Slots(ByVal NumSlots As Integer)
        Try

            'clear slots that are no longer permitted
            If NumSlots < nslots Then
                Dim tdm As Integer, i As Integer
                For tdm = 0 To 3
                    For i = NumSlots To 23
                        TdmAssignStsNow(tdm, i) = False
                        ColorSts(tdm, i)
                    Next
                Next
                Redraw()
                m_IsEdited = checkForConfig()
                If m_IsEdited Then RaiseEvent OnValueChange()
            End If
            ' Stored even when nothing was cleared, so the next call compares against this count.
            nslots = NumSlots
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Clear_Extra_Slots()")
        End Try
    End Sub

    ''' <summary>
    ''' True when any pipe carries this slot in Now. The popup uses it so that a slot is offered to
    ''' at most one pipe.
    ''' </summary>
    Private Function StsAssigned(ByVal slot As Integer) As Boolean
        StsAssigned = TdmAssignStsNow(0, slot) Or TdmAssignStsNow(1, slot) Or TdmAssignStsNow(2, slot) Or TdmAssignStsNow(3, slot)
    End Function

    Private Function AnyStsAssigned(ByVal Tdm As Integer) As Boolean
        'Return true if any of the status are assigned
        Dim slot As Integer

        For slot = 0 To 23
            If StsAssigned(slot) Then Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Sums the device-reported counts of all four pipes and allows a new assignment while the
    ''' total does not exceed PortModeVal. Example: counts 4, 4, 2 and 0 against PortModeVal 12 give
    ''' 10 &lt;= 12, which is True. Edited Now counts do not enter the sum.
    ''' </summary>
    Private Function SlotsLeft(ByVal Tdm As Integer) As Boolean
        Dim count As Integer
        count = 0
        For index As Integer = 0 To 3
            count += NumSlotsVal(index)
        Next
        Return count <= PortModeVal
    End Function

    ''' <summary>
    ''' Counts the labels among the 96 cells that do not show -, across all pipes, and allows
    ''' another assignment while that count is below the cap from m_TdmMode. Example: CBW-6 with six
    ''' cells showing numbers returns False. It reads label text, so it reflects the last Redraw. On
    ''' an exception it raises PassError and returns the default False.
    ''' </summary>
    Private Function AnyLeft(ByVal myTdm As Integer, ByVal mySts As Integer, ByVal nslots As Integer) As Boolean
        Try
            Dim ctrl As System.Windows.Forms.Control
            Dim lab As Label
            Dim cid As Integer, slot As Integer
            Dim maxslots As Integer
            Dim numassigned As Integer = 0

            Select Case m_TdmMode
                Case "CBW-4"
                    maxslots = 4
                Case "CBW-6"
                    maxslots = 6
                Case "CBW-12"
                    maxslots = 12
                Case "CBW-24"
                    maxslots = 24
                Case Else
                    maxslots = 24
            End Select
            For Each ctrl In Me.Controls
                cid = ctrl.TabIndex
                slot = cid \ 24
                If cid < 96 Then    ' handle Slots only
                    cid = cid Mod 24
                    lab = CType(ctrl, Label)
                    If lab.Text <> "-" Then
                        numassigned += 1
                    End If
                End If
            Next
            Return numassigned < maxslots
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".AnyLeft")
        End Try
    End Function

    ''' <summary>
    ''' Returns True as soon as any cell's Now differs from Val. Otherwise it returns m_IsEdited
    ''' unchanged, so a flag set earlier, for instance by a slot-count change in SetValue, is not
    ''' dropped here. Exceptions give False.
    ''' </summary>
    Private Function checkForConfig() As Boolean
        Try
            'Look through and see if any sts are assigned 
            Dim TdmIndex As Integer
            Dim SlotIndex As Integer

            For TdmIndex = 0 To 3
                For SlotIndex = 0 To 23
                    If TdmAssignStsNow(TdmIndex, SlotIndex) <> TdmAssignStsVal(TdmIndex, SlotIndex) Then
                        Return True
                    End If
                Next
            Next
            Return m_IsEdited

        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Builds hover help from the label's TabIndex, reporting the device value in Val rather than
    ''' the edited Now. Example: TabIndex 30 gives pipe index 1 and slot 6, so an unassigned cell
    ''' reads SPE Slot #7 is NOT carrying TDM pipe #2.
    ''' </summary>
    Private Sub StsEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Dim id As Integer, tdm As Integer
        Dim s As String = ""
        Try
            ' sender is typed Object, so TabIndex is read through late binding.
            id = sender.TabIndex
            'determine which tdm # based upon the tab index of the control (24 Slots in each tdmpipe; total of 96 slots)
            Select Case id
                Case Is < 24 'It is Tdm # 1
                    tdm = 0


                Case Is < 48 'It is Tdm # 2
                    tdm = 1
                    id -= 24


                Case Is < 72 'It is Tdm # 3
                    tdm = 2
                    id -= 48


                Case Else 'It is Tdm # 4
                    tdm = 3
                    id -= 72

            End Select

            'Display information about whether or not the slot is assigned 
            If id > PortModeVal Then s = "Not applicable to the selected Line Port Mode" : GoTo Update

            ' Reached only when id is at most PortModeVal. For example, with PortModeVal 12, id 13
            ' has already jumped to Update with the not-applicable text.
            s = "SPE Slot #" & id + 1
            If TdmAssignStsVal(tdm, id) Then
                s += " IS"
            Else
                s += " is NOT"
            End If
            s += " carrying TDM pipe #" & tdm + 1
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".StsEnter")
        End Try
' The help event fires on every path, including after an exception, carrying whatever text s had
' reached.
Update:
        RaiseEvent OnHelpDescriptionChange(s)

    End Sub

    Private Sub CellLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        'reset the description when mouse leaves control
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Row headers report their slot as TabIndex minus 409, so a header with TabIndex 410 reads
    ''' Slot #1. The wording depends on the TabIndex values the designer gives these labels.
    ''' </summary>
    Private Sub SlotEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot1.MouseEnter, lblSlot2.MouseEnter, lblSlot3.MouseEnter, lblSlot4.MouseEnter, lblSlot5.MouseEnter, lblSlot6.MouseEnter, lblSlot7.MouseEnter, lblSlot8.MouseEnter, lblSlot9.MouseEnter, lblSLot10.MouseEnter, lblSlot11.MouseEnter, lblSlot12.MouseEnter, lblSlot13.MouseEnter, lblSlot14.MouseEnter, lblSlot15.MouseEnter, lblSlot16.MouseEnter, lblSlot17.MouseEnter, lblSlot18.MouseEnter, lblSlot19.MouseEnter, lblSlot20.MouseEnter, lblSlot21.MouseEnter, lblSlot22.MouseEnter, lblSlot23.MouseEnter, lblSlot24.MouseEnter
        'Provide useful info for slots on leftside of GBE
        Dim SlotLabel As Label
        SlotLabel = CType(sender, Label)
        RaiseEvent OnHelpDescriptionChange("Slot #" & CInt(SlotLabel.TabIndex - 409) & " assignments for TDM pipes")
    End Sub

    Private Sub SlotLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot1.MouseLeave, lblSlot2.MouseLeave, lblSlot3.MouseLeave, lblSlot4.MouseLeave, lblSlot5.MouseLeave, lblSlot6.MouseLeave, lblSlot7.MouseLeave, lblSlot8.MouseLeave, lblSlot9.MouseLeave, lblSLot10.MouseLeave, lblSlot11.MouseLeave, lblSlot12.MouseLeave, lblSlot13.MouseLeave, lblSlot14.MouseLeave, lblSlot15.MouseLeave, lblSlot16.MouseLeave, lblSlot17.MouseLeave, lblSlot18.MouseLeave, lblSlot19.MouseLeave, lblSlot20.MouseLeave, lblSlot21.MouseLeave, lblSlot22.MouseLeave, lblSlot23.MouseLeave, lblSlot24.MouseLeave
        'Unset the help box
        RaiseEvent OnHelpDescriptionChange("")
    End Sub

    ''' <summary>
    ''' Picks fixed help text per header label by reference. Any sender not matched earlier,
    ''' lblPvid_4 included, gets the pipe #4 text.
    ''' </summary>
    Private Sub TdmEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPvlans.MouseEnter, lblPvid_1.MouseEnter, lblPvid_4.MouseEnter, lblPvid_3.MouseEnter, lblPvid_2.MouseEnter
        'Provide useful info for the D-PVLAN labels
        Dim s As String

        If sender Is lblPvlans Then
            s = "TDM pipe D-PVLan assignments are fixed"
        ElseIf sender Is lblPvid_1 Then
            s = "TDM pipe #1 D-PVLan assignments: 1-15 "
        ElseIf sender Is lblPvid_2 Then
            s = "TDM pipe #2 D-PVLan assignments: 16-30 "
        ElseIf sender Is lblPvid_3 Then
            s = "TDM pipe #3 D-PVLan assignments: 31-45 "
        Else
            s = "TDM pipe #4 D-PVLan assignments: 46-60 "
        End If
        RaiseEvent OnHelpDescriptionChange(s)
    End Sub

    Private Sub TdmLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblPvlans.MouseLeave, lblPvid_1.MouseLeave, lblPvid_4.MouseLeave, lblPvid_3.MouseLeave, lblPvid_2.MouseLeave
        'Unset the help box
        RaiseEvent OnHelpDescriptionChange("")
    End Sub
#End Region

End Class
