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
        Inherits Global.VALREVEX.VALREVEX.GridColumn
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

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
        Private m_PortIndex As Integer
        Private m_GrpIndex As Integer
        Private m_CbwMode As CbwModes = CbwModes.None
        Private m_ConfigTab As ConfigTabs = ConfigTabs.Main
        Private m_IgnoreCbwMode As Boolean
        Private m_ParentInfo As CParentInfo
        Private m_VtOnSlot1 As Boolean
        Private m_Sts3Type(15) As Integer
        Private m_VtOnSlot1Prev As Boolean
        Private m_DpIndex As Integer = -1
        Private m_Access As Byte
        Private m_UndoCollection As New Collection

        Public Event VtOnSlot1Changed As VtOnSlot1ChangedHandler
        Public Event OnEdited As IsEditedHandler
        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfVtRows - 1
                m_Vts(i) = New C_Vt(CShort(i))
            Next
            Me.BlockMode = False
            Me.NumberOfRows = NumberOfVtRows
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

        ''' <summary>The datapoint of this port: "Port" and the port letter.</summary>
        Public ReadOnly Property valrevexDpName() As String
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

        ''' <summary>
        ''' Whether slot 1 of the CBW port carries VTs. A change is reported through
        ''' VtOnSlot1Changed, with isEdited telling whether it differs from the stored setting.
        ''' </summary>
        Public Property VtOnSlot1Set() As Boolean
            Get
                Return m_VtOnSlot1
            End Get
            Set(ByVal value As Boolean)
                If m_VtOnSlot1 <> value Then
                    m_VtOnSlot1 = value
                    RaiseEvent VtOnSlot1Changed(value, value <> m_VtOnSlot1Prev)
                End If
            End Set
        End Property

        Public ReadOnly Property VtOnSlot1SetPrev() As Boolean
            Get
                Return m_VtOnSlot1Prev
            End Get
        End Property

        Public Sub VtOnSlot1SetRestore()
            VtOnSlot1Set = m_VtOnSlot1Prev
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

        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                Return m_Vts.Any(Function(v) v.Edited) OrElse m_VtOnSlot1 <> m_VtOnSlot1Prev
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
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Public Sub Restore()
            For Each v As C_Vt In m_Vts
                v.Restore()
            Next
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Private Sub SetVt(ByVal row As Integer, ByVal value As UShort)
            If m_Vts(row).Value = value Then Return
            m_Vts(row).Value = value
            ShowRow(row)
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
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

        Public Sub RefreshView()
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
                Dim ind(NumberOfVtRows - 1, 1) As Integer
                For i As Integer = 0 To NumberOfVtRows - 1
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
            Return CShort(m_Vts.Count(Function(v) v.Edited))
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
                For Each v As C_Vt In m_Vts
                    v.Reset()
                Next
                m_VtOnSlot1Prev = m_VtOnSlot1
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
                For i As Integer = 0 To Math.Min(row.Length, NumberOfVtRows) - 1
                    m_Vts(i).Value = CUShort(CInt(row.GetValue(i)) And &HFFFF)
                    m_Vts(i).Store()
                Next
                RefreshView()
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            End Try
        End Sub

        ''' <summary>
        ''' Hands out every edited VT (value and datapoint/array index rows), keeps the previous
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
            For i As Integer = 0 To NumberOfVtRows - 1
                If m_Vts(i).Edited Then
                    vals(k) = CInt(m_Vts(i).Value)
                    ind(k, 0) = m_DpIndex : ind(k, 1) = i
                    undo(k, 0) = i : undo(k, 1) = m_Vts(i).PrevValue
                    m_Vts(i).Store()
                    k += 1
                End If
            Next
            m_VtOnSlot1Prev = m_VtOnSlot1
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
                m_Vts(i).Value = CUShort(undo(k, 1))
                m_Vts(i).Store()
                vals(k) = undo(k, 1)
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
            Next
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
            For Each v As C_Vt In m_Vts
                v.Restore()
            Next
            m_VtOnSlot1 = m_VtOnSlot1Prev
            RefreshView()
        End Sub
#End Region

    End Class

End Namespace
