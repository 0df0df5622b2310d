Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' What the TSI grid columns (valrevexVtPort, valrevexSlots, valrevexVtPortOC48,
    ''' valrevexSlotsOC48, valrevexTuPortStm16, valrevexSlotStm16) share: one array datapoint
    ''' (valrevexDpName of group valrevexGrpIndex) with one cell per row, and the datapoint-control
    ''' bookkeeping around it - Init, RefreshFromArray (taken only while nothing is edited),
    ''' Configure/Undo/ConfigureDone/Cancel and the value-changed events. Each column gives its
    ''' row count, its cells (through the Cell* members), its datapoint name and its view.
    ''' m_OnSlot1/m_OnSlot1Prev is the columns' "slot 1 carries VTs/TUs" setting: Init and
    ''' Configure store it, Cancel takes it back.
    ''' </summary>
    Public MustInherit Class valrevexTsiGridColumn
        Inherits Global.VALREVEX.VALREVEX.GridColumn
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

        Protected m_PortIndex As Integer
        Private m_GrpIndex As Integer
        Protected m_ParentInfo As CParentInfo
        Protected m_OnSlot1 As Boolean
        Protected m_OnSlot1Prev As Boolean
        Protected m_DpIndex As Integer = -1
        Private m_Access As Byte
        Private m_UndoCollection As New Collection

        Public Event OnEdited As IsEditedHandler
        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

#Region "What each column gives"
        ''' <summary>The rows of the datapoint array (the cells the column holds).</summary>
        Protected MustOverride ReadOnly Property CellCount() As Integer
        Protected MustOverride Function CellEdited(ByVal row As Integer) As Boolean
        Protected MustOverride Function CellValue(ByVal row As Integer) As Integer
        Protected MustOverride Function CellPrevValue(ByVal row As Integer) As Integer
        ''' <summary>Makes the cell's value its stored state (Configure).</summary>
        Protected MustOverride Sub StoreCell(ByVal row As Integer)
        ''' <summary>Takes a device value as the stored state (RefreshFromArray, Undo).</summary>
        Protected MustOverride Sub LoadCell(ByVal row As Integer, ByVal value As UShort)
        Protected MustOverride Sub ResetCell(ByVal row As Integer)
        Protected MustOverride Sub RestoreCell(ByVal row As Integer)
        Public MustOverride ReadOnly Property valrevexDpName() As String
        Public MustOverride Sub RefreshView()
#End Region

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

        Public Overridable ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                For i As Integer = 0 To CellCount - 1
                    If CellEdited(i) Then Return True
                Next
                Return False
            End Get
        End Property
#End Region

        ''' <summary>Reports a user change: OnValueChanged, then OnEdited with IsEdited.</summary>
        Protected Sub RaiseValueChanged()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Protected Sub RaiseEdited()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        ''' <summary>Takes back every unsent edit and reports the change.</summary>
        Public Sub Restore()
            For i As Integer = 0 To CellCount - 1
                RestoreCell(i)
            Next
            RefreshView()
            RaiseValueChanged()
        End Sub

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
                Dim ind(CellCount - 1, 1) As Integer
                For i As Integer = 0 To CellCount - 1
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
            Dim n As Integer = 0
            For i As Integer = 0 To CellCount - 1
                If CellEdited(i) Then n += 1
            Next
            Return CShort(n)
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
                For i As Integer = 0 To CellCount - 1
                    ResetCell(i)
                Next
                m_OnSlot1Prev = m_OnSlot1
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
                For i As Integer = 0 To Math.Min(row.Length, CellCount) - 1
                    LoadCell(i, CUShort(CInt(row.GetValue(i)) And &HFFFF))
                Next
                RefreshView()
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            End Try
        End Sub

        ''' <summary>
        ''' Hands out every edited cell (value and datapoint/array index rows), keeps the previous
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
            For i As Integer = 0 To CellCount - 1
                If CellEdited(i) Then
                    vals(k) = CellValue(i)
                    ind(k, 0) = m_DpIndex : ind(k, 1) = i
                    undo(k, 0) = i : undo(k, 1) = CellPrevValue(i)
                    StoreCell(i)
                    k += 1
                End If
            Next
            m_OnSlot1Prev = m_OnSlot1
            m_UndoCollection.Add(undo)
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        ''' <summary>A failed write drops the undo entry Configure kept, as the other controls do.</summary>
        Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureDone
            If Result = ConfigureResult.valrevexConfigureFailed AndAlso m_UndoCollection.Count > 0 Then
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
                LoadCell(i, CUShort(undo(k, 1)))
                vals(k) = undo(k, 1)
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
            Next
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
            For i As Integer = 0 To CellCount - 1
                RestoreCell(i)
            Next
            m_OnSlot1 = m_OnSlot1Prev
            RefreshView()
        End Sub
#End Region

    End Class

End Namespace
