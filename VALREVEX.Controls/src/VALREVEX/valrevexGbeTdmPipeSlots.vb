Imports VALREVEX.Service.Data

''' <summary>
''' One SPE slot (TU-3 slot on SDH) of a GbE TDM pipe: assigned to the pipe or not, with the
''' value last read from the unit kept for Edited and Restore.
''' </summary>
Public Class CTdmSpeSlot
    Private m_Index As Integer
    Private m_Assigned As Boolean
    Private m_PrevAssigned As Boolean

    Public Sub New(ByVal index As Integer)
        m_Index = index
    End Sub

    Public ReadOnly Property Index() As Integer
        Get
            Return m_Index
        End Get
    End Property

    Public Property Assigned() As Boolean
        Get
            Return m_Assigned
        End Get
        Set(ByVal value As Boolean)
            m_Assigned = value
        End Set
    End Property

    Public ReadOnly Property PrevAssigned() As Boolean
        Get
            Return m_PrevAssigned
        End Get
    End Property

    Public ReadOnly Property Edited() As Boolean
        Get
            Return m_Assigned <> m_PrevAssigned
        End Get
    End Property

    Public Sub Store()
        m_PrevAssigned = m_Assigned
    End Sub

    Public Sub Restore()
        m_Assigned = m_PrevAssigned
    End Sub
End Class

''' <summary>
''' The slot column of one GbE TDM pipe (GbeTdmSlots shows four, TdmIndex 0-3): 24 rows, one per
''' SPE slot of the port line, bound to the array datapoint "Tdm" &amp; (TdmIndex + 1) &amp;
''' "AssignSts" ("Assigned" or "-" per slot) of group valrevexGrpIndex, as valrevexGbeTdmSlots
''' reads the same datapoints for all four pipes. An assigned slot shows its number. Slots beyond
''' the port line's slot count (PortLineMode) are read-only; the pipe's TdmMode gives how many
''' slots it may hold.
''' </summary>
Public Class valrevexGbeTdmPipeSlots
    Inherits Global.VALREVEX.GridColumn1
    Implements DatapointCustomControl

    ''' <summary>The port line as the number of SPE slots it carries (valrevexGbeTdmSlots' PortMode tag).</summary>
    Public Enum PortLineModes
        None = 0
        Slots3 = 3
        Slots12 = 12
        Slots24 = 24
    End Enum

    ''' <summary>
    ''' A pipe that is not available or unassigned, or a CBW pipe of 4, 6, 12 or 24 slots (the
    ''' TdmMode names valrevexGbeTdmSlots limits the slots by); the value is the slot limit.
    ''' </summary>
    Public Enum TdmModes
        tdmPipeNotAvailable = -1
        tdmPipeUnassigned = 0
        tdmPipeCbw4 = 4
        tdmPipeCbw6 = 6
        tdmPipeCbw12 = 12
        tdmPipeCbw24 = 24
    End Enum

    Public Const NumberOfSlotRows As Integer = 24

    Private m_Slots(NumberOfSlotRows - 1) As CTdmSpeSlot
    Private m_TdmIndex As Integer
    Private m_GrpIndex As Integer
    Private m_TdmMode As TdmModes = TdmModes.tdmPipeUnassigned
    Private m_PortLineMode As PortLineModes = PortLineModes.Slots24
    Private m_FibreFormatSDH As Boolean
    Private m_DpIndex As Integer = -1
    Private m_Access As Byte
    Private m_UndoCollection As New Collection

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Sub New()
        MyBase.New()
        For i As Integer = 0 To NumberOfSlotRows - 1
            m_Slots(i) = New CTdmSpeSlot(i)
        Next
        Me.BlockMode = False
        Me.NumberOfRows = NumberOfSlotRows
    End Sub

#Region "Properties"
    Public Property TdmIndex() As Integer
        Get
            Return m_TdmIndex
        End Get
        Set(ByVal value As Integer)
            m_TdmIndex = value
        End Set
    End Property

    Public Property valrevexGrpIndex() As Integer
        Get
            Return m_GrpIndex
        End Get
        Set(ByVal value As Integer)
            m_GrpIndex = value
        End Set
    End Property

    Public ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return m_GrpIndex
        End Get
    End Property

    ''' <summary>The datapoint of this pipe: "Tdm1AssignSts" ... "Tdm4AssignSts".</summary>
    Public ReadOnly Property valrevexDpName() As String
        Get
            Return "Tdm" & (m_TdmIndex + 1) & "AssignSts"
        End Get
    End Property

    Public Property TdmMode() As TdmModes
        Get
            Return m_TdmMode
        End Get
        Set(ByVal value As TdmModes)
            m_TdmMode = value
        End Set
    End Property

    ''' <summary>Rows past the port line's slot count are read-only.</summary>
    Public Property PortLineMode() As PortLineModes
        Get
            Return m_PortLineMode
        End Get
        Set(ByVal value As PortLineModes)
            m_PortLineMode = value
            For row As Integer = 1 To NumberOfSlotRows
                Me.Row(row).ReadOnly = (row > CInt(value))
            Next
        End Set
    End Property

    Public Property FibreFormatSDH() As Boolean
        Get
            Return m_FibreFormatSDH
        End Get
        Set(ByVal value As Boolean)
            m_FibreFormatSDH = value
        End Set
    End Property

    Public ReadOnly Property Slot(ByVal index As Integer) As CTdmSpeSlot
        Get
            If index < 0 OrElse index >= NumberOfSlotRows Then Return Nothing
            Return m_Slots(index)
        End Get
    End Property

    Public ReadOnly Property SlotsUsed() As Integer
        Get
            Return m_Slots.Count(Function(s) s.Assigned)
        End Get
    End Property

    Public ReadOnly Property HasSlotsUsed() As Boolean
        Get
            Return SlotsUsed > 0
        End Get
    End Property

    ''' <summary>Whether the unit's stored setting gives this pipe any slot.</summary>
    Public ReadOnly Property HadPrevSlotsUsed() As Boolean
        Get
            Return m_Slots.Any(Function(s) s.PrevAssigned)
        End Get
    End Property

    ''' <summary>Whether the pipe's mode allows one more slot.</summary>
    Public ReadOnly Property HasSlotsAvailable() As Boolean
        Get
            Return SlotsUsed < CInt(m_TdmMode)
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return m_Slots.Any(Function(s) s.Edited)
        End Get
    End Property
#End Region

#Region "Slot editing"
    Public Function SlotIsUsed(ByVal slotIndex As Integer) As Boolean
        If slotIndex < 0 OrElse slotIndex >= NumberOfSlotRows Then Return False
        Return m_Slots(slotIndex).Assigned
    End Function

    Public Sub AssignSlot(ByVal slotIndex As Integer)
        SetSlot(slotIndex, True)
    End Sub

    Public Sub ClearSlot(ByVal slotIndex As Integer)
        SetSlot(slotIndex, False)
    End Sub

    Public Sub ClearAllSlots()
        For i As Integer = 0 To NumberOfSlotRows - 1
            SetSlot(i, False)
        Next
    End Sub

    Private Sub SetSlot(ByVal slotIndex As Integer, ByVal assigned As Boolean)
        If m_Slots(slotIndex).Assigned = assigned Then Return
        m_Slots(slotIndex).Assigned = assigned
        ShowRow(slotIndex)
        RaiseEvent OnValueChange()
    End Sub

    Public Sub RefreshView()
        For i As Integer = 0 To NumberOfSlotRows - 1
            ShowRow(i)
        Next
    End Sub

    Private Sub ShowRow(ByVal slotIndex As Integer)
        Dim row As CRow = Me.Row(slotIndex + 1)
        If row Is Nothing Then Return
        row.Text = If(m_Slots(slotIndex).Assigned, CStr(slotIndex + 1), "-")
        row.Edited = m_Slots(slotIndex).Edited
    End Sub
#End Region

#Region "DatapointCustomControl"
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.ATMTDMSlots
        End Get
    End Property

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return CType(m_Access, DatapointAccess)
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            If m_DpIndex < 0 Then Return Nothing
            Dim ind(NumberOfSlotRows - 1, 1) As Integer
            For i As Integer = 0 To NumberOfSlotRows - 1
                ind(i, 0) = m_DpIndex
                ind(i, 1) = i
            Next
            Return ind
        End Get
    End Property

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            If m_UndoCollection.Count = 0 Then Return 0
            Return CShort(CType(m_UndoCollection(m_UndoCollection.Count), Integer()).Length)
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        If m_DpIndex < 0 Then Return 0
        Return CShort(m_Slots.Count(Function(s) s.Edited))
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            m_UndoCollection.Clear()
            m_DpIndex = unit.Groups(m_GrpIndex - 1).DatapointIndexByName(valrevexDpName)
            If m_DpIndex < 0 Then
                Me.Enabled = False
                Return
            End If
            m_Access = unit.Groups(m_GrpIndex - 1).Datapoints(m_DpIndex).Access
            For Each s As CTdmSpeSlot In m_Slots
                s.Assigned = False
                s.Store()
            Next
            If Data IsNot Nothing Then DatapointCustomControl_RefreshFromArray(Data)
            RefreshView()
        Catch ex As Exception
            Me.Enabled = False
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>The device values are taken only while nothing is edited.</summary>
    Private Sub DatapointCustomControl_RefreshFromArray(ByVal Va As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Va Is Nothing OrElse m_DpIndex < 0 OrElse IsEdited Then Return
            Dim row As Array = CType(Va.GetValue(m_DpIndex), Array)
            For i As Integer = 0 To Math.Min(row.Length, NumberOfSlotRows) - 1
                m_Slots(i).Assigned = (CStr(row.GetValue(i)) = "Assigned")
                m_Slots(i).Store()
            Next
            RefreshView()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
        End Try
    End Sub

    ''' <summary>
    ''' Hands out every edited slot ("Assigned" or "-", with its datapoint/array index), keeps the
    ''' edited slots for Undo and makes the new values the stored state.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
        Dim n As Integer = ConfigureCount(BothSides)
        If n = 0 Then Return
        Dim vals(n - 1) As Object
        Dim ind(n - 1, 1) As Integer
        Dim undo(n - 1) As Integer
        Dim k As Integer = 0
        For i As Integer = 0 To NumberOfSlotRows - 1
            If m_Slots(i).Edited Then
                vals(k) = If(m_Slots(i).Assigned, "Assigned", "-")
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
                undo(k) = i
                m_Slots(i).Store()
                k += 1
            End If
        Next
        m_UndoCollection.Add(undo)
        Values = vals
        ArrayIndices = ind
        RefreshView()
    End Sub

    ''' <summary>A failed write drops the undo entry Configure kept, as the other controls do.</summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        If Result = ConfigureResult.valrevexConfigureFailed AndAlso m_UndoCollection.Count > 0 Then
            m_UndoCollection.Remove(m_UndoCollection.Count)
        End If
    End Sub

    ''' <summary>Flips back the slots of the last Configure and hands them out to be written.</summary>
    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
        If m_UndoCollection.Count = 0 Then Return
        Dim undo() As Integer = CType(m_UndoCollection(m_UndoCollection.Count), Integer())
        m_UndoCollection.Remove(m_UndoCollection.Count)
        Dim vals(undo.Length - 1) As Object
        Dim ind(undo.Length - 1, 1) As Integer
        For k As Integer = 0 To undo.Length - 1
            Dim i As Integer = undo(k)
            m_Slots(i).Assigned = Not m_Slots(i).Assigned
            m_Slots(i).Store()
            vals(k) = If(m_Slots(i).Assigned, "Assigned", "-")
            ind(k, 0) = m_DpIndex : ind(k, 1) = i
        Next
        Values = vals
        ArrayIndices = ind
        RefreshView()
    End Sub

    ''' <summary>Drops the edits; GbeTdmSlots calls it for a pipe whose mode changed.</summary>
    Public Sub Cancel() Implements DatapointCustomControl.Cancel
        For Each s As CTdmSpeSlot In m_Slots
            s.Restore()
        Next
        RefreshView()
    End Sub
#End Region

End Class
