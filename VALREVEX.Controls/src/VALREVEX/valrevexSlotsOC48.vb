Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The slot column of one OC-48 CBW port (A-F), the OC-48 version of valrevexSlots: up to 48
    ''' slots (valrevexNumberOfSlots of the port), one C_Slot each, bound to the array datapoint
    ''' "Slot" and the port letter of group valrevexGrpIndex. The low byte of a slot value is its
    ''' connection (STS-3/STS-1, or port/slot of a hairpin; &amp;HFF free), the high byte its slot
    ''' type in the C_SlotType code (0 VT structured, 1 bulk SPE, 2 STS-3c, 3 STS-12c). The
    ''' concatenated modes (OC-3c, OC-12c) show the column as one block, the CBW modes as rows.
    ''' </summary>
    Public Class valrevexSlotsOC48
        Inherits valrevexTsiGridColumn

        Public Const MaxSlotRows As Integer = 48

        Private m_Slots(MaxSlotRows - 1) As C_Slot
        Private m_Types(MaxSlotRows - 1) As C_SlotType
        Private m_NumberOfSlots As Integer
        Private m_CbwMode As CbwModes = CbwModes.None
        Private m_RowsDifferInHeight As Boolean
        Private m_Sts3Type(15) As Integer

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To MaxSlotRows - 1
                m_Slots(i) = New C_Slot(CShort(i))
                m_Types(i) = New C_SlotType(CShort(i))
                m_Types(i).Value = 0
                m_Types(i).Store()
            Next
        End Sub

#Region "Properties"
        ''' <summary>The datapoint of this port: "Slot" and the port letter.</summary>
        Public Overrides ReadOnly Property valrevexDpName() As String
            Get
                Return "Slot" & PortSlotColumn.GetCbwLetter(m_PortIndex, False)
            End Get
        End Property

        ''' <summary>The slots the port's CBW modes use (12 or 24 on the OC-48 TSI).</summary>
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

        ''' <summary>The concatenated modes show slot 1 as one block, the CBW modes all slots as rows.</summary>
        Public Property CbwMode() As CbwModes
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModes)
                m_CbwMode = value
                Select Case value
                    Case CbwModes.OC12, CbwModes.OC18, CbwModes.OC24, CbwModes.OC36, CbwModes.OC48
                        Me.NumberOfRows = Math.Max(m_NumberOfSlots, 1)
                        Me.BlockMode = False
                    Case Else
                        Me.NumberOfRows = 1
                        Me.BlockMode = True
                End Select
                RefreshView()
            End Set
        End Property

        ''' <summary>Set by the designer: the rows of an STS-3c/STS-12c slot are drawn taller.</summary>
        Public Property RowsDifferInHeight() As Boolean
            Get
                Return m_RowsDifferInHeight
            End Get
            Set(ByVal value As Boolean)
                m_RowsDifferInHeight = value
            End Set
        End Property

        Public ReadOnly Property VtOnSlot1() As Boolean
            Get
                Return m_OnSlot1
            End Get
        End Property

        ''' <summary>The VtOnSlot1 setting to go back to when the user picks another CBW mode.</summary>
        Public Property VtOnSlot1Prev() As Boolean
            Get
                Return m_OnSlot1Prev
            End Get
            Set(ByVal value As Boolean)
                m_OnSlot1Prev = value
            End Set
        End Property

        ''' <summary>Slot 1 turns into the VT slot (an STS-1 left VT structured), or back into an STS-1 slot.</summary>
        Public Sub SetVtOnSlot1(ByVal value As Boolean, ByVal isEdited As Boolean)
            m_OnSlot1 = value
            If value AndAlso m_Slots(0).Assigned Then UnassignSlot(0, True)
            RefreshView()
            If isEdited Then RaiseEdited()
        End Sub

        Public ReadOnly Property Slot(ByVal index As Integer) As C_Slot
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
#End Region

#Region "Slot editing"
        ''' <summary>
        ''' Gives slot row (0-based) the type slotType and connects it to STS-1 sts1OrSlot of STS-3
        ''' portOrSts3, or with hairpin set to slot sts1OrSlot of CBW port portOrSts3.
        ''' </summary>
        Public Sub AssignSlot(ByVal row As Integer, ByVal hairpin As Boolean, ByVal portOrSts3 As Integer, ByVal sts1OrSlot As Integer, ByVal slotType As SlotTypes)
            Dim low As Integer
            If hairpin Then
                low = &H80 Or ((portOrSts3 And &H7) << 4) Or (sts1OrSlot And &HF)
            Else
                ' STS-3 bits as C_Slot.Sts3 reads them: bit 0 adds 4, bit 3 adds 8, bits 1-2 add 0-3.
                low = ((portOrSts3 >> 2) And 1) Or (((portOrSts3 >> 3) And 1) << 3) Or ((portOrSts3 And 3) << 1) Or ((sts1OrSlot And 3) << 4)
            End If
            SetSlot(row, low, slotType)
        End Sub

        ''' <summary>Frees slot row; clearType also sets its type back to an unassigned STS-1.</summary>
        Public Sub UnassignSlot(ByVal row As Integer, ByVal clearType As Boolean)
            SetSlot(row, &HFF, If(clearType, SlotTypes.UnassignedSts1, m_Slots(row).SlotType))
        End Sub

        Public Sub AssignSlotType(ByVal row As Integer, ByVal slotType As SlotTypes)
            SetSlot(row, m_Slots(row).Value And &HFF, slotType)
        End Sub

        Public Sub RestoreSlot(ByVal row As Integer)
            RestoreCell(row)
            RefreshView()
            RaiseValueChanged()
        End Sub

        Private Sub SetSlot(ByVal row As Integer, ByVal low As Integer, ByVal slotType As SlotTypes)
            m_Types(row).SlotType = slotType
            Dim value As UShort = CUShort(((m_Types(row).Value And &HFF) << 8) Or (low And &HFF))
            m_Slots(row).SlotType = slotType
            If m_Slots(row).Value = value Then Return
            m_Slots(row).Value = value
            RefreshView()
            RaiseValueChanged()
        End Sub

        ''' <summary>Takes a device value: connection and type, as stored.</summary>
        Private Sub LoadSlot(ByVal row As Integer, ByVal value As UShort)
            m_Slots(row).Value = value
            m_Slots(row).Store()
            m_Types(row).Value = CUShort(value >> 8)
            m_Types(row).Store()
            m_Slots(row).SlotType = m_Types(row).SlotType
        End Sub

        ''' <summary>True when a slot of this port carries STS-1 sts1 of STS-3 sts3.</summary>
        Public Function StsUsed(ByVal sts3 As Integer, ByVal sts1 As Integer) As Boolean
            Return m_Slots.Any(Function(s) s.Sts3 = sts3 AndAlso s.Sts1 = sts1)
        End Function

        ''' <summary>The STS-3 type (0/1 STS-1s, 2 STS-3c, 3 STS-12c) the slots of that STS-3 are shown with.</summary>
        Public Sub SetSts3Type(ByVal sts3Index As Integer, ByVal sts3Type As Integer)
            If sts3Index < 0 OrElse sts3Index > m_Sts3Type.GetUpperBound(0) Then Return
            m_Sts3Type(sts3Index) = sts3Type
            RefreshView()
        End Sub

        Private Function SlotText(ByVal row As Integer) As String
            Dim s As C_Slot = m_Slots(row)
            Dim bulk As Boolean = False
            Dim sts3Type As Integer = 0
            If s.Sts3 >= 0 Then
                sts3Type = m_Sts3Type(s.Sts3)
                If s.Sts1 >= 0 AndAlso m_ParentInfo IsNot Nothing Then bulk = m_ParentInfo.GetSTSBulk(s.Sts3 * 3 + s.Sts1)
            End If
            Return s.ToString(m_CbwMode, bulk, sts3Type)
        End Function

        Public Overrides Sub RefreshView()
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

#Region "Cells (valrevexTsiGridColumn)"
        Protected Overrides ReadOnly Property CellCount() As Integer
            Get
                Return MaxSlotRows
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
            m_Types(row).Store()
        End Sub

        Protected Overrides Sub LoadCell(ByVal row As Integer, ByVal value As UShort)
            LoadSlot(row, value)
        End Sub

        Protected Overrides Sub ResetCell(ByVal row As Integer)
            m_Slots(row).Reset()
            m_Types(row).Reset()
            m_Slots(row).SlotType = m_Types(row).SlotType
        End Sub

        Protected Overrides Sub RestoreCell(ByVal row As Integer)
            m_Slots(row).Restore()
            m_Types(row).Restore()
            m_Slots(row).SlotType = m_Types(row).SlotType
        End Sub
#End Region

    End Class

End Namespace
