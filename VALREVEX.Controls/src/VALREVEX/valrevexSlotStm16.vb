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
        Inherits valrevexTsiGridColumn

        Public Const MaxSlotRows As Integer = 48

        Private m_Slots(MaxSlotRows - 1) As CSlotSdh
        Private m_Types(MaxSlotRows - 1) As CSlotSdhType
        Private m_NumberOfSlots As Integer
        Private m_CbwMode As CbwModesSdh = CbwModesSdh.CbwMode_None
        Private m_RowsDifferInHeight As Boolean
        Private m_Vc4Type(15) As Integer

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
        ''' <summary>The datapoint of this port: "Slot" and the port letter.</summary>
        Public Overrides ReadOnly Property valrevexDpName() As String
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
                Return m_OnSlot1
            End Get
        End Property

        ''' <summary>The TuOnSlot1 setting to go back to when the user picks another CBW mode.</summary>
        Public Property TuOnSlot1Prev() As Boolean
            Get
                Return m_OnSlot1Prev
            End Get
            Set(ByVal value As Boolean)
                m_OnSlot1Prev = value
            End Set
        End Property

        ''' <summary>Slot 1 turns into the TU slot (a TUG-3 structured for TUs), or back into a TUG-3 slot.</summary>
        Public Sub SetTuOnSlot1(ByVal value As Boolean, ByVal isEdited As Boolean)
            m_OnSlot1 = value
            If value AndAlso m_Slots(0).Assigned Then UnassignSlot(0, True)
            RefreshView()
            If isEdited Then RaiseEdited()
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
            RestoreCell(row)
            RefreshView()
            RaiseValueChanged()
        End Sub

        Private Sub SetSlot(ByVal row As Integer, ByVal low As Integer, ByVal slotType As SlotTypesSdh)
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
