Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The VT column of one OC-48 TSI port (Port X, or the VT part of a CBW port A-F), the OC-48
    ''' version of valrevexVtPort: 28 rows, one C_Vt each, bound to the array datapoint "Port" and
    ''' the port letter of group valrevexGrpIndex. A VT is connected to a VT of STS-1 n of STS-3 m
    ''' (of the first four STS-3s) or hairpinned to a VT of another port.
    ''' </summary>
    Public Class valrevexVtPortOC48
        Inherits valrevexTsiGridColumn

        ''' <summary>
        ''' Which configuration image the column edits. The screens name the main image and the
        ''' backup image in several ways; the backup image sets bit 7 of the init values.
        ''' </summary>
        Public Enum ConfigTabs
            Main
            Backup
            MainImage = Main
            MainTab = Main
            ENABLED = Main
            VC12 = Main
            VCVT = Main
            Protection = Main
            Connection = Main
            Routing = Main
            NotVisible = Main
            None = Main
            BackupImage = Backup
            Backup_Config = Backup
            TsiStm = Backup
            tabTU = Backup
            ConfigTabB = Backup
        End Enum

        Public Const NumberOfVtRows As Integer = 28

        Private m_Vts(NumberOfVtRows - 1) As C_Vt
        Private m_CbwMode As CbwModes = CbwModes.None
        Private m_ConfigTab As ConfigTabs = ConfigTabs.Main
        Private m_IgnoreCbwMode As Boolean
        Private m_Sts3Type(15) As Integer

        Public Event VtOnSlot1Changed As VtOnSlot1ChangedHandler

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfVtRows - 1
                m_Vts(i) = New C_Vt(CShort(i))
            Next
            Me.BlockMode = False
            Me.NumberOfRows = NumberOfVtRows
        End Sub

#Region "Properties"
        ''' <summary>The datapoint of this port: "Port" and the port letter.</summary>
        Public Overrides ReadOnly Property valrevexDpName() As String
            Get
                Return "Port" & PortSlotColumn.GetCbwLetter(m_PortIndex, False)
            End Get
        End Property

        Public Property CbwMode() As CbwModes
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModes)
                m_CbwMode = value
                RefreshView()
            End Set
        End Property

        Public Property ConfigTab() As ConfigTabs
            Get
                Return m_ConfigTab
            End Get
            Set(ByVal value As ConfigTabs)
                m_ConfigTab = value
            End Set
        End Property

        ''' <summary>Port X has no CBW mode: its VTs are usable whatever CbwMode says.</summary>
        Public Property IgnoreCbwMode() As Boolean
            Get
                Return m_IgnoreCbwMode
            End Get
            Set(ByVal value As Boolean)
                m_IgnoreCbwMode = value
                RefreshView()
            End Set
        End Property

        ''' <summary>
        ''' Whether slot 1 of the CBW port carries VTs. A change is reported through
        ''' VtOnSlot1Changed, with isEdited telling whether it differs from the stored setting.
        ''' </summary>
        Public Property VtOnSlot1Set() As Boolean
            Get
                Return m_OnSlot1
            End Get
            Set(ByVal value As Boolean)
                If m_OnSlot1 <> value Then
                    m_OnSlot1 = value
                    RaiseEvent VtOnSlot1Changed(value, value <> m_OnSlot1Prev)
                End If
            End Set
        End Property

        Public ReadOnly Property VtOnSlot1SetPrev() As Boolean
            Get
                Return m_OnSlot1Prev
            End Get
        End Property

        Public Sub VtOnSlot1SetRestore()
            VtOnSlot1Set = m_OnSlot1Prev
        End Sub

        Public ReadOnly Property NumberOfVts() As Integer
            Get
                Return NumberOfVtRows
            End Get
        End Property

        Public ReadOnly Property VT(ByVal index As Integer) As C_Vt
            Get
                Return m_Vts(index)
            End Get
        End Property

        ''' <summary>
        ''' Disabled while the port has no mode, Connected while every VT is free (the whole port can
        ''' be connected or hairpinned), Available while some VT is free, otherwise None.
        ''' </summary>
        Public ReadOnly Property State() As DropPortState
            Get
                If Not Me.Enabled OrElse (Not m_IgnoreCbwMode AndAlso m_CbwMode = CbwModes.None) Then Return DropPortState.Disabled
                Dim free As Integer = m_Vts.Count(Function(v) Not v.Assigned)
                If free = NumberOfVtRows Then Return DropPortState.Connected
                If free > 0 Then Return DropPortState.Available
                Return DropPortState.None
            End Get
        End Property

        Public Overrides ReadOnly Property IsEdited() As Boolean
            Get
                ' Unbound (not yet initialized, or no datapoint) it has nothing to write.
                If m_DpIndex < 0 Then Return False
                Return MyBase.IsEdited OrElse m_OnSlot1 <> m_OnSlot1Prev
            End Get
        End Property
#End Region

#Region "VT editing"
        ''' <summary>
        ''' Connects VT row (0-based) to VT vt of portOrSts, the STS-1 (bits 2-3) and STS-3 (bits 0-1)
        ''' as the TSI's menus give them, or with hairpin set to VT vt of port portOrSts (0 is Port X).
        ''' </summary>
        Public Sub AssignVt(ByVal row As Integer, ByVal hairpin As Boolean, ByVal portOrSts As Integer, ByVal vt As Integer)
            Dim value As Integer = ((portOrSts And &HF) << 8) Or ((vt + 1) And &H1F)
            If hairpin Then value = value Or &H4000
            SetVt(row, CUShort(value))
        End Sub

        Public Sub UnassignVt(ByVal row As Integer)
            SetVt(row, &HFFFFUS)
        End Sub

        Public Sub RestoreVt(ByVal row As Integer)
            m_Vts(row).Restore()
            ShowRow(row)
            RaiseValueChanged()
        End Sub

        Private Sub SetVt(ByVal row As Integer, ByVal value As UShort)
            If m_Vts(row).Value = value Then Return
            m_Vts(row).Value = value
            ShowRow(row)
            RaiseValueChanged()
        End Sub

        ''' <summary>True when a VT of this port is connected (not hairpinned) to STS-1 sts1 of STS-3 sts3.</summary>
        Public Function StsUsed(ByVal sts3 As Integer, ByVal sts1 As Integer) As Boolean
            Return m_Vts.Any(Function(v) v.Assigned AndAlso Not v.Hairpinned AndAlso v.Sts3 = sts3 AndAlso v.Sts1 = sts1)
        End Function

        ''' <summary>
        ''' Marks in allocated the VTs of STS-1 sts1 of STS-3 sts3 this port uses. Fail_OnBus when
        ''' all 28 of them are then taken, Some when any is, otherwise None.
        ''' </summary>
        Public Function VtsUsedForSts(ByVal sts3 As Integer, ByVal sts1 As Integer, ByRef allocated() As Boolean) As SetResult
            For Each v As C_Vt In m_Vts
                If v.Assigned AndAlso Not v.Hairpinned AndAlso v.Sts3 = sts3 AndAlso v.Sts1 = sts1 AndAlso v.Vt >= 0 AndAlso v.Vt <= allocated.GetUpperBound(0) Then
                    allocated(v.Vt) = True
                End If
            Next
            If allocated.All(Function(a) a) Then Return SetResult.Fail_OnBus
            If allocated.Any(Function(a) a) Then Return SetResult.Some
            Return SetResult.None
        End Function

        ''' <summary>The STS-3 type (0/1 STS-1s, 2 STS-3c, 3 STS-12c) the rows of that STS-3 are shown with.</summary>
        Public Sub SetSts3Type(ByVal sts3Index As Integer, ByVal sts3Type As Integer)
            If sts3Index < 0 OrElse sts3Index > m_Sts3Type.GetUpperBound(0) Then Return
            m_Sts3Type(sts3Index) = sts3Type
            RefreshView()
        End Sub

        Public Overrides Sub RefreshView()
            For row As Integer = 0 To NumberOfVtRows - 1
                ShowRow(row)
            Next
        End Sub

        Private Sub ShowRow(ByVal row As Integer)
            Dim v As C_Vt = m_Vts(row)
            Dim bulk As Boolean = False
            Dim sts3Type As Integer = 0
            If v.Sts3 >= 0 AndAlso v.Sts1 >= 0 Then
                bulk = m_ParentInfo IsNot Nothing AndAlso m_ParentInfo.GetSTSBulk(v.Sts3 * 3 + v.Sts1)
                sts3Type = m_Sts3Type(v.Sts3)
            End If
            Me.RowText(row + 1) = v.ToString(m_CbwMode, bulk, sts3Type)
            Me.RowEdited(row + 1) = v.Edited
        End Sub
#End Region

#Region "Cells (valrevexTsiGridColumn)"
        Protected Overrides ReadOnly Property CellCount() As Integer
            Get
                Return NumberOfVtRows
            End Get
        End Property

        Protected Overrides Function CellEdited(ByVal row As Integer) As Boolean
            Return m_Vts(row).Edited
        End Function

        Protected Overrides Function CellValue(ByVal row As Integer) As Integer
            Return CInt(m_Vts(row).Value)
        End Function

        Protected Overrides Function CellPrevValue(ByVal row As Integer) As Integer
            Return m_Vts(row).PrevValue
        End Function

        Protected Overrides Sub StoreCell(ByVal row As Integer)
            m_Vts(row).Store()
        End Sub

        Protected Overrides Sub LoadCell(ByVal row As Integer, ByVal value As UShort)
            m_Vts(row).Value = value
            m_Vts(row).Store()
        End Sub

        Protected Overrides Sub ResetCell(ByVal row As Integer)
            m_Vts(row).Reset()
        End Sub

        Protected Overrides Sub RestoreCell(ByVal row As Integer)
            m_Vts(row).Restore()
        End Sub
#End Region

    End Class

End Namespace
