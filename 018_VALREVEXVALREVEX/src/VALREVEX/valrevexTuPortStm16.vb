Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The TU column of one STM-16 TSI port (Port X, or the TU part of a CBW port A-F), the SDH
    ''' version of valrevexVtPortOC48: 21 rows (the TU-12s of a TUG-3), one CTu each, bound to the
    ''' array datapoint "Port" and the port letter of group valrevexGrpIndex. A TU is connected to
    ''' TU-12 n of TUG-3 m of VC-4 k (of the first four VC-4s) or hairpinned to a TU of another port.
    ''' </summary>
    Public Class valrevexTuPortStm16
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
            VCVT = Main
            Protection = Main
            Connection = Main
            VC12 = Main
            Routing = Main
            NotVisible = Main
            None = Main
            BackupImage = Backup
            Backup_Config = Backup
            TsiStm = Backup
            tabTU = Backup
            ConfigTabB = Backup
        End Enum

        Public Const NumberOfTuRows As Integer = 21

        Private m_Tus(NumberOfTuRows - 1) As CTu
        Private m_PortIndex As Integer
        Private m_GrpIndex As Integer
        Private m_CbwMode As CbwModesSdh = CbwModesSdh.CbwMode_None
        Private m_ConfigTab As ConfigTabs = ConfigTabs.Main
        Private m_IgnoreCbwMode As Boolean
        Private m_ParentInfo As CParentInfo
        Private m_TuOnSlot1 As Boolean
        Private m_Vc4Type(15) As Integer
        Private m_TuOnSlot1Prev As Boolean
        Private m_DpIndex As Integer = -1
        Private m_Access As Byte
        Private m_UndoCollection As New Collection

        Public Event TuOnSlot1Changed As TuOnSlot1ChangedHandler
        Public Event OnEdited As IsEditedHandler
        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfTuRows - 1
                m_Tus(i) = New CTu(CShort(i))
            Next
            Me.BlockMode = False
            Me.NumberOfRows = NumberOfTuRows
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
                Return "Port" & PortSlotColumnSdh.GetCbwLetter(m_PortIndex, False)
            End Get
        End Property

        Public Property CbwMode() As CbwModesSdh
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModesSdh)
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

        ''' <summary>Port X has no CBW mode: its TUs are usable whatever CbwMode says.</summary>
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
        ''' Whether slot 1 of the CBW port carries TUs. A change is reported through
        ''' TuOnSlot1Changed, with isEdited telling whether it differs from the stored setting.
        ''' </summary>
        Public Property TuOnSlot1Set() As Boolean
            Get
                Return m_TuOnSlot1
            End Get
            Set(ByVal value As Boolean)
                If m_TuOnSlot1 <> value Then
                    m_TuOnSlot1 = value
                    RaiseEvent TuOnSlot1Changed(value, value <> m_TuOnSlot1Prev)
                End If
            End Set
        End Property

        Public ReadOnly Property TuOnSlot1SetPrev() As Boolean
            Get
                Return m_TuOnSlot1Prev
            End Get
        End Property

        Public Sub TuOnSlot1SetRestore()
            TuOnSlot1Set = m_TuOnSlot1Prev
        End Sub

        Public ReadOnly Property NumberOfTus() As Integer
            Get
                Return NumberOfTuRows
            End Get
        End Property

        Public ReadOnly Property TU(ByVal index As Integer) As CTu
            Get
                Return m_Tus(index)
            End Get
        End Property

        ''' <summary>
        ''' Disabled while the port has no mode, NotUsedDropState while every TU is free (the whole port can
        ''' be connected or hairpinned), TU12DropState while some TU is free, otherwise None.
        ''' </summary>
        Public ReadOnly Property State() As DropPortState
            Get
                If Not Me.Enabled OrElse (Not m_IgnoreCbwMode AndAlso m_CbwMode = CbwModesSdh.CbwMode_None) Then Return DropPortState.Disabled
                Dim free As Integer = m_Tus.Count(Function(v) Not v.Assigned)
                If free = NumberOfTuRows Then Return DropPortState.NotUsedDropState
                If free > 0 Then Return DropPortState.TU12DropState
                Return DropPortState.None
            End Get
        End Property

        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                ' Unbound (not yet initialized, or no datapoint) it has nothing to write.
                If m_DpIndex < 0 Then Return False
                Return m_Tus.Any(Function(v) v.Edited) OrElse m_TuOnSlot1 <> m_TuOnSlot1Prev
            End Get
        End Property
#End Region

#Region "TU editing"
        ''' <summary>
        ''' Connects TU row (0-based) to TU-12 tu of TUG-3 tug3 of VC-4 vc4OrPort, or with hairpin set
        ''' to TU tu of port vc4OrPort (0 is Port X); the TUG-3 is then not used.
        ''' </summary>
        Public Sub AssignTu(ByVal row As Integer, ByVal hairpin As Boolean, ByVal vc4OrPort As Integer, ByVal tu As Integer, ByVal tug3 As Integer)
            Dim value As Integer
            If hairpin Then
                value = &H4000 Or ((vc4OrPort And &H3F) << 8) Or (tu And &H1F)
            Else
                value = ((vc4OrPort And &H3) << 8) Or ((tu * 3 + tug3) And &H3F)
            End If
            SetTu(row, CUShort(value))
        End Sub

        Public Sub UnassignTu(ByVal row As Integer)
            SetTu(row, &HFFFFUS)
        End Sub

        Public Sub RestoreTu(ByVal row As Integer)
            m_Tus(row).Restore()
            ShowRow(row)
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Public Sub Restore()
            For Each v As CTu In m_Tus
                v.Restore()
            Next
            RefreshView()
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        Private Sub SetTu(ByVal row As Integer, ByVal value As UShort)
            If m_Tus(row).Value = value Then Return
            m_Tus(row).Value = value
            ShowRow(row)
            RaiseEvent OnValueChange()
            RaiseEvent OnEdited(IsEdited)
        End Sub

        ''' <summary>True when a TU of this port is connected (not hairpinned) to TUG-3 tug3 of VC-4 vc4.</summary>
        Public Function TugUsed(ByVal vc4 As Integer, ByVal tug3 As Integer) As Boolean
            Return m_Tus.Any(Function(v) v.Assigned AndAlso Not v.Hairpinned AndAlso v.Vc4 = vc4 AndAlso v.Tug3 = tug3)
        End Function

        ''' <summary>
        ''' Marks in used the TU-12s of TUG-3 tug3 of VC-4 vc4 this port uses. TUGAlreadySet when all
        ''' 21 of them are then taken, Some when any is, otherwise None.
        ''' </summary>
        Public Function TusUsedForTug(ByVal vc4 As Integer, ByVal tug3 As Integer, ByRef used() As Boolean) As SetResult
            For Each v As CTu In m_Tus
                If v.Assigned AndAlso Not v.Hairpinned AndAlso v.Vc4 = vc4 AndAlso v.Tug3 = tug3 AndAlso v.Tu >= 0 AndAlso v.Tu <= used.GetUpperBound(0) Then
                    used(v.Tu) = True
                End If
            Next
            If used.All(Function(a) a) Then Return SetResult.TUGAlreadySet
            If used.Any(Function(a) a) Then Return SetResult.Some
            Return SetResult.None
        End Function

        ''' <summary>The VC-4 type (0/1 TUG-3s, 2 VC-4, 3 VC-4-4c) the rows of that VC-4 are shown with.</summary>
        Public Sub SetVc4Type(ByVal vc4Index As Integer, ByVal vc4Type As Integer)
            If vc4Index < 0 OrElse vc4Index > m_Vc4Type.GetUpperBound(0) Then Return
            m_Vc4Type(vc4Index) = vc4Type
            RefreshView()
        End Sub

        Public Sub RefreshView()
            For row As Integer = 0 To NumberOfTuRows - 1
                ShowRow(row)
            Next
        End Sub

        Private Sub ShowRow(ByVal row As Integer)
            Dim v As CTu = m_Tus(row)
            Dim bulk As Boolean = False
            Dim vc4Type As Integer = 0
            If v.Vc4 >= 0 AndAlso v.Tug3 >= 0 AndAlso Not v.Hairpinned Then
                bulk = m_ParentInfo IsNot Nothing AndAlso m_ParentInfo.GetSTSBulk(v.Vc4 * 3 + v.Tug3)
                vc4Type = m_Vc4Type(v.Vc4)
            End If
            Me.RowText(row + 1) = v.ToString(m_CbwMode, bulk, vc4Type)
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
                Dim ind(NumberOfTuRows - 1, 1) As Integer
                For i As Integer = 0 To NumberOfTuRows - 1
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
            Return CShort(m_Tus.Count(Function(v) v.Edited))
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
                For Each v As CTu In m_Tus
                    v.Reset()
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
                For i As Integer = 0 To Math.Min(row.Length, NumberOfTuRows) - 1
                    m_Tus(i).Value = CUShort(CInt(row.GetValue(i)) And &HFFFF)
                    m_Tus(i).Store()
                Next
                RefreshView()
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            End Try
        End Sub

        ''' <summary>
        ''' Hands out every edited TU (value and datapoint/array index rows), keeps the previous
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
            For i As Integer = 0 To NumberOfTuRows - 1
                If m_Tus(i).Edited Then
                    vals(k) = CInt(m_Tus(i).Value)
                    ind(k, 0) = m_DpIndex : ind(k, 1) = i
                    undo(k, 0) = i : undo(k, 1) = m_Tus(i).PrevValue
                    m_Tus(i).Store()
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
                m_Tus(i).Value = CUShort(undo(k, 1))
                m_Tus(i).Store()
                vals(k) = undo(k, 1)
                ind(k, 0) = m_DpIndex : ind(k, 1) = i
            Next
            Values = vals
            ArrayIndices = ind
            RefreshView()
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
            For Each v As CTu In m_Tus
                v.Restore()
            Next
            m_TuOnSlot1 = m_TuOnSlot1Prev
            RefreshView()
        End Sub
#End Region

    End Class

End Namespace
