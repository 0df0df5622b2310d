Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The slot column of one OC-12 CBW port (A-F): 12 slots, one CSlot each, bound to the array
    ''' datapoint "Slot" and the port letter ("SlotA", ...) of group valrevexGrpIndex. In the SPE
    ''' modes the column is one block showing slot 1; in the CBW modes it shows the 12 slots. Slot 1
    ''' carries VTs instead of an STS-1 while the VT column allows VTs on slot 1.
    ''' </summary>
    Public Class valrevexSlots
        Inherits Global.VALREVEX.VALREVEX.GridColumn
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

        Public Const NumberOfSlotRows As Integer = 12

        Private m_Slots(NumberOfSlotRows - 1) As CSlot
        Private m_PortIndex As Integer
        Private m_GrpIndex As Integer
        Private m_CbwMode As CbwModes = CbwModes.None
        Private m_ParentInfo As CParentInfo
        Private m_VtOnSlot1 As Boolean
        Private m_DpIndex As Integer = -1
        Private m_Access As Byte
        Private m_UndoCollection As New Collection

        Public Event OnEdited As IsEditedHandler
        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfSlotRows - 1
                m_Slots(i) = New CSlot(CShort(i))
            Next
        End Sub

#Region "Properties"
        Public Property valrevexPortIndex() As Integer
            Get
                Return m_PortIndex
            End Get
            Set(ByVal value As Integer)
                m_PortIndex = value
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

        ''' <summary>The datapoint of this port: "Slot" and the port letter.</summary>
        Public ReadOnly Property valrevexDpName() As String
            Get
                Return "Slot" & PortSlotColumn.GetCbwLetter(m_PortIndex, False)
            End Get
        End Property

        ''' <summary>The SPE modes show slot 1 as one block, the CBW modes all 12 slots as rows.</summary>
        Public Property CbwMode() As CbwModes
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModes)
                m_CbwMode = value
                Select Case value
                    Case CbwModes.Cbw_Dig, CbwModes.Cbw_Ana, CbwModes.NoCbw_Dig, CbwModes.NoCbw_Ana
                        Me.BlockMode = False
                        Me.NumberOfRows = NumberOfSlotRows
                    Case Else
                        Me.NumberOfRows = 1
                        Me.BlockMode = True
                End Select
                RefreshView()
            End Set
        End Property

        Public Property ParentInfo() As CParentInfo
            Get
                Return m_ParentInfo
            End Get
            Set(ByVal value As CParentInfo)
                m_ParentInfo = value
            End Set
        End Property

        Public Property ColumnHeight() As Integer
            Get
                Return Me.Height
            End Get
            Set(ByVal value As Integer)
                Me.Height = value
            End Set
        End Property

        Public ReadOnly Property VtOnSlot1() As Boolean
            Get
                Return m_VtOnSlot1
            End Get
        End Property

        ''' <summary>Slot 1 turns into the VT slot, or back into an STS-1 slot.</summary>
        Public Sub SetVtOnSlot1(ByVal value As Boolean, ByVal isEdited As Boolean)
            m_VtOnSlot1 = value
            m_Slots(0).SlotType = If(value, CSlot.SlotTypes.VT, CSlot.SlotTypes.Sts)
            If value AndAlso m_Slots(0).Assigned Then UnassignSlot(0)
            RefreshView()
            If isEdited Then RaiseEvent OnEdited(Me.IsEdited)
        End Sub

        Public ReadOnly Property NumberOfSlots() As Integer
            Get
                Return NumberOfSlotRows
            End Get
        End Property

        Public ReadOnly Property Slot(ByVal index As Integer) As CSlot
            Get
                Return m_Slots(index)
            End Get
        End Property

        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                Return m_Slots.Any(Function(s) s.Edited)
            End Get
        End Property
#End Region

#Region "Slot editing"
        ''' <summary>
        ''' Connects slot row (0-based) to STS-1 stsOrSlot, or with hairpin set to slot stsOrSlot of
        ''' CBW port port.
        ''' </summary>
        Public Sub AssignSlot(ByVal row As Integer, ByVal hairpin As Boolean, ByVal port As Integer, ByVal stsOrSlot As Integer)
            Dim value As Integer = stsOrSlot And &HF
            If hairpin Then value = value Or &H80 Or ((port And &H7) << 4)
            SetSlot(row, CUShort(value))
        End Sub

        Public Sub UnassignSlot(ByVal row As Integer)
            SetSlot(row, &HFFUS)
        End Sub

        Public Sub RestoreSlot(ByVal row As Integer)
            m_Slots(row).Restore()
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Public Sub Restore()
            For Each s As CSlot In m_Slots
                s.Restore()
            Next
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Private Sub SetSlot(ByVal row As Integer, ByVal value As UShort)
            If m_Slots(row).Value = value Then Return
            m_Slots(row).Value = value
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        ''' <summary>True when a slot of this port carries STS-1 sts.</summary>
        Public Function StsUsed(ByVal sts As Integer) As Boolean
            Return m_Slots.Any(Function(s) s.Sts = sts)
        End Function

        Public Sub RefreshView()
            If Me.BlockMode Then
                Me.Text = m_Slots(0).ToString()
                Me.RowEdited(0) = m_Slots(0).Edited
            Else
                For row As Integer = 0 To Math.Min(NumberOfSlotRows, Me.NumberOfRows) - 1
                    Me.RowText(row + 1) = m_Slots(row).ToString()
                    Me.RowEdited(row + 1) = m_Slots(row).Edited
                Next
            End If
        End Sub
#End Region

#Region "DatapointCustomControl"
        Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.ControlType
            Get
                Return DatapointCustomControlTypes.TsiTable
            End Get
        End Property

        Private ReadOnly Property GroupIndex() As Integer Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.GroupIndex
            Get
                Return m_GrpIndex
            End Get
        End Property

        Private ReadOnly Property Access() As DatapointAccess Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Access
            Get
                Return CType(m_Access, DatapointAccess)
            End Get
        End Property

        Private ReadOnly Property DatapointAndArrayIndices() As Array Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.DatapointAndArrayIndices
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

        Private ReadOnly Property UndoCount() As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.UndoCount
            Get
                If m_UndoCollection.Count = 0 Then Return 0
                Return CShort(CType(m_UndoCollection(m_UndoCollection.Count), Integer(,)).GetLength(0))
            End Get
        End Property

        Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureCount
            If m_DpIndex < 0 Then Return 0
            Return CShort(m_Slots.Count(Function(s) s.Edited))
        End Function

        Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.Init
            Try
                Dim unit As IUnit = CType(Obj, IUnit)
                m_UndoCollection.Clear()
                m_DpIndex = unit.DatapointIndexByName(m_GrpIndex - 1, valrevexDpName)
                If m_DpIndex < 0 Then
                    Me.Enabled = False
                    Return
                End If
                m_Access = unit.Datapoint(m_GrpIndex - 1, m_DpIndex).Access
                For Each s As CSlot In m_Slots
                    s.Reset()
                Next
                If Data IsNot Nothing Then DatapointCustomControl_RefreshFromArray(Data)
                RefreshView()
            Catch ex As Exception
                Me.Enabled = False
                RaiseEvent PassError(ex, Me.Name & ".Init")
            End Try
        End Sub

        ''' <summary>The device values are taken only while nothing is edited.</summary>
        Private Sub DatapointCustomControl_RefreshFromArray(ByVal Va As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.RefreshFromArray
            Try
                If Va Is Nothing OrElse m_DpIndex < 0 OrElse IsEdited Then Return
                Dim row As Array = CType(Va.GetValue(m_DpIndex), Array)
                For i As Integer = 0 To Math.Min(row.Length, NumberOfSlotRows) - 1
                    m_Slots(i).Value = CUShort(CInt(row.GetValue(i)) And &HFFFF)
                    m_Slots(i).Store()
                Next
                RefreshView()
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            End Try
        End Sub

        ''' <summary>
        ''' Hands out every edited slot (value and datapoint/array index rows), keeps the previous
        ''' values for Undo and makes the new ones the stored state.
        ''' </summary>
        Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Configure
            Values = Nothing
            ArrayIndices = Nothing
            Dim n As Integer = ConfigureCount(BothSides)
            If n = 0 Then Return
            Dim vals(n - 1) As Object
            Dim ind(n - 1, 1) As Integer
            Dim undo(n - 1, 1) As Integer
            Dim k As Integer = 0
            For i As Integer = 0 To NumberOfSlotRows - 1
                If m_Slots(i).Edited Then
                    vals(k) = CInt(m_Slots(i).Value)
                    ind(k, 0) = m_DpIndex : ind(k, 1) = i
                    undo(k, 0) = i : undo(k, 1) = m_Slots(i).PrevValue
                    m_Slots(i).Store()
                    k += 1
                End If
            Next
            m_UndoCollection.Add(undo)
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        ''' <summary>A completed write drops the undo entry Configure kept, as the other controls do.</summary>
        Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureDone
            If Result = ConfigureResult.valrevexConfigureCompleted AndAlso m_UndoCollection.Count > 0 Then
                m_UndoCollection.Remove(m_UndoCollection.Count)
            End If
        End Sub

        ''' <summary>Puts the values of the last Configure back and hands them out to be written.</summary>
        Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Undo
            Values = Nothing
            ArrayIndices = Nothing
            If m_UndoCollection.Count = 0 Then Return
            Dim undo(,) As Integer = CType(m_UndoCollection(m_UndoCollection.Count), Integer(,))
            m_UndoCollection.Remove(m_UndoCollection.Count)
            Dim n As Integer = undo.GetLength(0)
            Dim vals(n - 1) As Object
            Dim ind(n - 1, 1) As Integer
            For k As Integer = 0 To n - 1
                Dim i As Integer = undo(k, 0)
                m_Slots(i).Value = CUShort(undo(k, 1))
                m_Slots(i).Store()
                vals(k) = undo(k, 1)
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
            Next
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
            For Each s As CSlot In m_Slots
                s.Restore()
            Next
            RefreshView()
        End Sub
#End Region

    End Class

End Namespace
