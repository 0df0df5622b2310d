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
        Inherits valrevexTsiGridColumn

        Public Const NumberOfSlotRows As Integer = 12

        Private m_Slots(NumberOfSlotRows - 1) As CSlot
        Private m_CbwMode As CbwModes = CbwModes.None
        Private m_VtOnSlot1 As Boolean

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfSlotRows - 1
                m_Slots(i) = New CSlot(CShort(i))
            Next
        End Sub

#Region "Properties"
        ''' <summary>The datapoint of this port: "Slot" and the port letter.</summary>
        Public Overrides ReadOnly Property valrevexDpName() As String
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
            If isEdited Then RaiseEdited()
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
            RaiseValueChanged()
        End Sub

        Private Sub SetSlot(ByVal row As Integer, ByVal value As UShort)
            If m_Slots(row).Value = value Then Return
            m_Slots(row).Value = value
            RefreshView()
            RaiseValueChanged()
        End Sub

        ''' <summary>True when a slot of this port carries STS-1 sts.</summary>
        Public Function StsUsed(ByVal sts As Integer) As Boolean
            Return m_Slots.Any(Function(s) s.Sts = sts)
        End Function

        Public Overrides Sub RefreshView()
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

#Region "Cells (valrevexTsiGridColumn)"
        Protected Overrides ReadOnly Property CellCount() As Integer
            Get
                Return NumberOfSlotRows
            End Get
        End Property

        Protected Overrides Function CellEdited(ByVal row As Integer) As Boolean
            Return m_Slots(row).Edited
        End Function

        Protected Overrides Function CellValue(ByVal row As Integer) As Integer
            Return CInt(m_Slots(row).Value)
        End Function

        Protected Overrides Function CellPrevValue(ByVal row As Integer) As Integer
            Return m_Slots(row).PrevValue
        End Function

        Protected Overrides Sub StoreCell(ByVal row As Integer)
            m_Slots(row).Store()
        End Sub

        Protected Overrides Sub LoadCell(ByVal row As Integer, ByVal value As UShort)
            m_Slots(row).Value = value
            m_Slots(row).Store()
        End Sub

        Protected Overrides Sub ResetCell(ByVal row As Integer)
            m_Slots(row).Reset()
        End Sub

        Protected Overrides Sub RestoreCell(ByVal row As Integer)
            m_Slots(row).Restore()
        End Sub
#End Region

    End Class

End Namespace
