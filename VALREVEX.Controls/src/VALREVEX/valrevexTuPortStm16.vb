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
        Private m_CbwMode As CbwModesSdh = CbwModesSdh.CbwMode_None
        Private m_ConfigTab As ConfigTabs = ConfigTabs.Main
        Private m_IgnoreCbwMode As Boolean
        Private m_Vc4Type(15) As Integer

        Public Event TuOnSlot1Changed As TuOnSlot1ChangedHandler

        Public Sub New()
            MyBase.New()
            For i As Integer = 0 To NumberOfTuRows - 1
                m_Tus(i) = New CTu(CShort(i))
            Next
            Me.BlockMode = False
            Me.NumberOfRows = NumberOfTuRows
        End Sub

#Region "Properties"
        ''' <summary>The datapoint of this port: "Port" and the port letter.</summary>
        Public Overrides ReadOnly Property valrevexDpName() As String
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

        ''' <summary>
        ''' Whether slot 1 of the CBW port carries TUs. A change is reported through
        ''' TuOnSlot1Changed, with isEdited telling whether it differs from the stored setting.
        ''' </summary>
        Public Property TuOnSlot1Set() As Boolean
            Get
                Return m_OnSlot1
            End Get
            Set(ByVal value As Boolean)
                If m_OnSlot1 <> value Then
                    m_OnSlot1 = value
                    RaiseEvent TuOnSlot1Changed(value, value <> m_OnSlot1Prev)
                End If
            End Set
        End Property

        Public ReadOnly Property TuOnSlot1SetPrev() As Boolean
            Get
                Return m_OnSlot1Prev
            End Get
        End Property

        Public Sub TuOnSlot1SetRestore()
            TuOnSlot1Set = m_OnSlot1Prev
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

        Public Overrides ReadOnly Property IsEdited() As Boolean
            Get
                ' Unbound (not yet initialized, or no datapoint) it has nothing to write.
                If m_DpIndex < 0 Then Return False
                Return MyBase.IsEdited OrElse m_OnSlot1 <> m_OnSlot1Prev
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
            RaiseValueChanged()
        End Sub

        Private Sub SetTu(ByVal row As Integer, ByVal value As UShort)
            If m_Tus(row).Value = value Then Return
            m_Tus(row).Value = value
            ShowRow(row)
            RaiseValueChanged()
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

        Public Overrides Sub RefreshView()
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

#Region "Cells (valrevexTsiGridColumn)"
        Protected Overrides ReadOnly Property CellCount() As Integer
            Get
                Return NumberOfTuRows
            End Get
        End Property

        Protected Overrides Function CellEdited(ByVal row As Integer) As Boolean
            Return m_Tus(row).Edited
        End Function

        Protected Overrides Function CellValue(ByVal row As Integer) As Integer
            Return CInt(m_Tus(row).Value)
        End Function

        Protected Overrides Function CellPrevValue(ByVal row As Integer) As Integer
            Return m_Tus(row).PrevValue
        End Function

        Protected Overrides Sub StoreCell(ByVal row As Integer)
            m_Tus(row).Store()
        End Sub

        Protected Overrides Sub LoadCell(ByVal row As Integer, ByVal value As UShort)
            m_Tus(row).Value = value
            m_Tus(row).Store()
        End Sub

        Protected Overrides Sub ResetCell(ByVal row As Integer)
            m_Tus(row).Reset()
        End Sub

        Protected Overrides Sub RestoreCell(ByVal row As Integer)
            m_Tus(row).Restore()
        End Sub
#End Region

    End Class

End Namespace
