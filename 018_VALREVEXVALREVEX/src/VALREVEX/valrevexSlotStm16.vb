Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The slot column of one STM-16 CBW port (A-F), the SDH version of valrevexSlotsOC48: up to
    ''' 48 slots, one CSlotSdh each, bound to the array datapoint "Slot" and the port letter of group
    ''' valrevexGrpIndex. The low byte of a slot value is its connection (VC-4/TUG-3, or port/slot
    ''' of a hairpin; &amp;HFF free), the high byte its slot type in the CSlotSdhType code (0 TUG-3
    ''' as bulk, 1 TUG-3 as TUs, 2 VC-4, 3 VC-4-4c). The VC-4-4c modes show the column as one
    ''' block, the CBW modes as rows.
    ''' </summary>
    Public Class valrevexSlotStm16
        Inherits Global.VALREVEX.VALREVEX.GridColumn
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

        Public Const MaxSlotRows As Integer = 48

        Private m_Slots(MaxSlotRows - 1) As CSlotSdh
        Private m_Types(MaxSlotRows - 1) As CSlotSdhType
        Private m_NumberOfSlots As Integer
        Private m_PortIndex As Integer
        Private m_GrpIndex As Integer
        Private m_CbwMode As CbwModesSdh = CbwModesSdh.CbwMode_None
        Private m_ParentInfo As CParentInfo
        Private m_TuOnSlot1 As Boolean
        Private m_TuOnSlot1Prev As Boolean
        Private m_RowsDifferInHeight As Boolean
        Private m_Vc4Type(15) As Integer
        Private m_DpIndex As Integer = -1
        Private m_Access As Byte
        Private m_UndoCollection As New Collection

        Public Event OnEdited As IsEditedHandler
        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To MaxSlotRows - 1
                m_Slots(i) = New CSlotSdh(CShort(i))
                m_Types(i) = New CSlotSdhType(CShort(i))
                m_Types(i).Value = 0
                m_Types(i).Store()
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
                Return "Slot" & PortSlotColumnSdh.GetCbwLetter(m_PortIndex, False)
            End Get
        End Property

        ''' <summary>The slots the port's CBW modes use (12 or 24 on the STM-16 TSI).</summary>
        Public Property NumberOfSlots() As Integer
            Get
                Return m_NumberOfSlots
            End Get
            Set(ByVal value As Integer)
                m_NumberOfSlots = Math.Max(0, Math.Min(value, MaxSlotRows))
                If Not Me.BlockMode Then Me.NumberOfRows = Math.Max(m_NumberOfSlots, 1)
                RefreshView()
            End Set
        End Property

        ''' <summary>The VC-4-4c modes show slot 1 as one block, the CBW modes all slots as rows.</summary>
        Public Property CbwMode() As CbwModesSdh
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModesSdh)
                m_CbwMode = value
                Select Case value
                    Case CbwModesSdh.AugN1x1to4, CbwModesSdh.AugN1x4to1, CbwModesSdh.AugN1And1And4, CbwModesSdh.SlotN1x1to12
                        Me.NumberOfRows = Math.Max(m_NumberOfSlots, 1)
                        Me.BlockMode = False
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

        ''' <summary>Set by the designer: the rows of a VC-4/VC-4-4c slot are drawn taller.</summary>
        Public Property RowsDifferInHeight() As Boolean
            Get
                Return m_RowsDifferInHeight
            End Get
            Set(ByVal value As Boolean)
                m_RowsDifferInHeight = value
            End Set
        End Property

        Public ReadOnly Property TuOnSlot1() As Boolean
            Get
                Return m_TuOnSlot1
            End Get
        End Property

        ''' <summary>The TuOnSlot1 setting to go back to when the user picks another CBW mode.</summary>
        Public Property TuOnSlot1Prev() As Boolean
            Get
                Return m_TuOnSlot1Prev
            End Get
            Set(ByVal value As Boolean)
                m_TuOnSlot1Prev = value
            End Set
        End Property

        ''' <summary>Slot 1 turns into the TU slot (a TUG-3 structured for TUs), or back into a TUG-3 slot.</summary>
        Public Sub SetTuOnSlot1(ByVal value As Boolean, ByVal isEdited As Boolean)
            m_TuOnSlot1 = value
            If value AndAlso m_Slots(0).Assigned Then UnassignSlot(0, True)
            RefreshView()
            If isEdited Then RaiseEvent OnEdited(Me.IsEdited)
        End Sub

        Public ReadOnly Property Slot(ByVal index As Integer) As CSlotSdh
            Get
                Return m_Slots(index)
            End Get
        End Property

        Public Function SlotTypeEdited(ByVal index As Integer) As Boolean
            Return m_Types(index).Edited
        End Function

        Public Function SlotTypeIsPasted(ByVal index As Integer) As Boolean
            Return m_Types(index).HasBeenPasted
        End Function

        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                Return m_Slots.Any(Function(s) s.Edited)
            End Get
        End Property
#End Region

#Region "Slot editing"
        ''' <summary>
        ''' Gives slot row (0-based) the type slotType and connects it to TUG-3 tug3OrSlot of VC-4
        ''' vc4OrPort, or with hairpin set to slot tug3OrSlot of CBW port vc4OrPort.
        ''' </summary>
        Public Sub AssignSlot(ByVal row As Integer, ByVal hairpin As Boolean, ByVal vc4OrPort As Integer, ByVal tug3OrSlot As Integer, ByVal slotType As SlotTypesSdh)
            Dim low As Integer
            If hairpin Then
                low = &H80 Or ((vc4OrPort And &H7) << 4) Or (tug3OrSlot And &HF)
            Else
                ' VC-4 bits as CSlotSdh.Vc4 reads them: bit 0 adds 4, bit 3 adds 8, bits 1-2 add 0-3.
                low = ((vc4OrPort >> 2) And 1) Or (((vc4OrPort >> 3) And 1) << 3) Or ((vc4OrPort And 3) << 1) Or ((tug3OrSlot And 3) << 4)
            End If
            SetSlot(row, low, slotType)
        End Sub

        ''' <summary>Frees slot row; clearType also sets its type back to a TUG-3 carried as bulk.</summary>
        Public Sub UnassignSlot(ByVal row As Integer, ByVal clearType As Boolean)
            SetSlot(row, &HFF, If(clearType, SlotTypesSdh.Tug3AsBulk, m_Slots(row).SlotType))
        End Sub

        Public Sub AssignSlotType(ByVal row As Integer, ByVal slotType As SlotTypesSdh)
            SetSlot(row, m_Slots(row).Value And &HFF, slotType)
        End Sub

        Public Sub RestoreSlot(ByVal row As Integer)
            m_Slots(row).Restore()
            m_Types(row).Restore()
            m_Slots(row).SlotType = m_Types(row).SlotType
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Public Sub Restore()
            For i As Integer = 0 To MaxSlotRows - 1
                m_Slots(i).Restore()
                m_Types(i).Restore()
                m_Slots(i).SlotType = m_Types(i).SlotType
            Next
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Private Sub SetSlot(ByVal row As Integer, ByVal low As Integer, ByVal slotType As SlotTypesSdh)
            m_Types(row).SlotType = slotType
            Dim value As UShort = CUShort(((m_Types(row).Value And &HFF) << 8) Or (low And &HFF))
            m_Slots(row).SlotType = slotType
            If m_Slots(row).Value = value Then Return
            m_Slots(row).Value = value
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        ''' <summary>Takes a device value: connection and type, as stored.</summary>
        Private Sub LoadSlot(ByVal row As Integer, ByVal value As UShort)
            m_Slots(row).Value = value
            m_Slots(row).Store()
            m_Types(row).Value = CUShort(value >> 8)
            m_Types(row).Store()
            m_Slots(row).SlotType = m_Types(row).SlotType
        End Sub

        ''' <summary>True when a slot of this port carries TUG-3 tug3 of VC-4 vc4.</summary>
        Public Function TugUsed(ByVal vc4 As Integer, ByVal tug3 As Integer) As Boolean
            Return m_Slots.Any(Function(s) s.Vc4 = vc4 AndAlso s.Tug3 = tug3)
        End Function

        ''' <summary>The VC-4 type (0/1 TUG-3s, 2 VC-4, 3 VC-4-4c) the slots of that VC-4 are shown with.</summary>
        Public Sub SetVc4Type(ByVal vc4Index As Integer, ByVal vc4Type As Integer)
            If vc4Index < 0 OrElse vc4Index > m_Vc4Type.GetUpperBound(0) Then Return
            m_Vc4Type(vc4Index) = vc4Type
            RefreshView()
        End Sub

        Private Function SlotText(ByVal row As Integer) As String
            Dim s As CSlotSdh = m_Slots(row)
            Dim bulk As Boolean = False
            Dim vc4Type As Integer = 0
            If s.Vc4 >= 0 Then
                vc4Type = m_Vc4Type(s.Vc4)
                If s.Tug3 >= 0 AndAlso m_ParentInfo IsNot Nothing Then bulk = m_ParentInfo.GetSTSBulk(s.Vc4 * 3 + s.Tug3)
            End If
            Return s.ToString(m_CbwMode, bulk, vc4Type)
        End Function

        Public Sub RefreshView()
            If Me.BlockMode Then
                Me.Text = SlotText(0)
                Me.RowEdited(0) = m_Slots(0).Edited
            Else
                For row As Integer = 0 To Math.Min(m_NumberOfSlots, Me.NumberOfRows) - 1
                    Me.RowText(row + 1) = SlotText(row)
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
                Dim ind(MaxSlotRows - 1, 1) As Integer
                For i As Integer = 0 To MaxSlotRows - 1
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
                For i As Integer = 0 To MaxSlotRows - 1
                    m_Slots(i).Reset()
                    m_Types(i).Reset()
                    m_Slots(i).SlotType = m_Types(i).SlotType
                Next
                m_TuOnSlot1Prev = m_TuOnSlot1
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
                For i As Integer = 0 To Math.Min(row.Length, MaxSlotRows) - 1
                    LoadSlot(i, CUShort(CInt(row.GetValue(i)) And &HFFFF))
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
            For i As Integer = 0 To MaxSlotRows - 1
                If m_Slots(i).Edited Then
                    vals(k) = CInt(m_Slots(i).Value)
                    ind(k, 0) = m_DpIndex : ind(k, 1) = i
                    undo(k, 0) = i : undo(k, 1) = m_Slots(i).PrevValue
                    m_Slots(i).Store()
                    m_Types(i).Store()
                    k += 1
                End If
            Next
            m_TuOnSlot1Prev = m_TuOnSlot1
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
                LoadSlot(i, CUShort(undo(k, 1)))
                vals(k) = undo(k, 1)
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
            Next
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
            For i As Integer = 0 To MaxSlotRows - 1
                m_Slots(i).Restore()
                m_Types(i).Restore()
                m_Slots(i).SlotType = m_Types(i).SlotType
            Next
            m_TuOnSlot1 = m_TuOnSlot1Prev
            RefreshView()
        End Sub
#End Region

    End Class

End Namespace
