Imports VALREVEX.VALREVEX
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

Namespace Global.VALREVEX

    ''' <summary>
    ''' The status columns of the optic unit screens (OC1, OC3, STM1, TUG3, spejif, Stm16, ...;
    ''' written from their designers, which name it and set its properties): a read-only GridColumn
    ''' bound to the array datapoint valrevexDpName of group valrevexGrpIndex. Row r shows item
    ''' valrevexPortIndex * NumberOfRows + r - 1 of the datapoint; the help text of the row under
    ''' the mouse is the prefix, the row number when valrevexAppendRowNum is set, and the text.
    ''' </summary>
    Public Class valrevexGridColumn
        Inherits Global.VALREVEX.VALREVEX.GridColumn
        Implements Global.VALREVEX.VALREVEX.DatapointCustomControl

        Private m_DpName As String = ""
        Private m_GrpIndex As Integer
        Private m_PortIndex As Integer
        Private m_AppendRowNum As Boolean
        Private m_RowNumPrefix As String = ""
        Private m_CbwMode As CbwModes = CbwModes.Normal
        Private m_ParentInfo As CParentInfo
        Private m_DpIndex As Integer = -1
        Private m_Access As Byte

        Private Event OnValueChange As ValueChangeHandler Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.OnValueChanged
        Public Event OnHelpDescriptionChange As HelpChangeHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnHelpDescriptionChange
        Private Event PassError As PassErrorHandler Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.OnError

        Public Sub New()
            MyBase.New()
            Me.BlockMode = False
            AddHandler Me.SelectionChanged, AddressOf Column_SelectionChanged
        End Sub

#Region "Properties"
        Public Property valrevexDpName() As String
            Get
                Return m_DpName
            End Get
            Set(ByVal value As String)
                m_DpName = value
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

        Public Property valrevexPortIndex() As Integer
            Get
                Return m_PortIndex
            End Get
            Set(ByVal value As Integer)
                m_PortIndex = value
            End Set
        End Property

        Public Property valrevexAppendRowNum() As Boolean
            Get
                Return m_AppendRowNum
            End Get
            Set(ByVal value As Boolean)
                m_AppendRowNum = value
            End Set
        End Property

        Public Property valrevexRowNumPrefix() As String
            Get
                Return m_RowNumPrefix
            End Get
            Set(ByVal value As String)
                m_RowNumPrefix = value
            End Set
        End Property

        Public Property CbwMode() As CbwModes
            Get
                Return m_CbwMode
            End Get
            Set(ByVal value As CbwModes)
                m_CbwMode = value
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

        ''' <summary>0 (as the designers set it) keeps the height the rows give.</summary>
        Public Property ColumnHeight() As Integer
            Get
                Return Me.Height
            End Get
            Set(ByVal value As Integer)
                If value > 0 Then Me.Height = value
            End Set
        End Property

        ''' <summary>The help text of a row: prefix, row number (when appended) and the row's text.</summary>
        Public Function RowHelp(ByVal row As Integer) As String
            Dim head As String = m_RowNumPrefix
            If m_AppendRowNum Then head &= CStr(row)
            Return head & ": " & Me.RowText(row)
        End Function
#End Region

        Private Sub Column_SelectionChanged(ByVal row As Integer)
            If row >= 1 AndAlso row <= Me.NumberOfRows Then
                RaiseEvent OnHelpDescriptionChange(RowHelp(row))
            Else
                RaiseEvent OnHelpDescriptionChange("")
            End If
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

        ''' <summary>The column shows values only: nothing is edited, configured or undone.</summary>
        Public ReadOnly Property IsEdited() As Boolean Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.IsEdited
            Get
                Return False
            End Get
        End Property

        Private ReadOnly Property DatapointAndArrayIndices() As Array Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.DatapointAndArrayIndices
            Get
                If m_DpIndex < 0 Then Return Nothing
                Dim ind(Me.NumberOfRows - 1, 1) As Integer
                For i As Integer = 0 To Me.NumberOfRows - 1
                    ind(i, 0) = m_DpIndex
                    ind(i, 1) = m_PortIndex * Me.NumberOfRows + i
                Next
                Return ind
            End Get
        End Property

        Private ReadOnly Property UndoCount() As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.UndoCount
            Get
                Return 0
            End Get
        End Property

        Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureCount
            Return 0
        End Function

        Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements Global.VALREVEX.VALREVEX.valrevexCustomControl.Init
            Try
                Dim unit As IUnit = CType(Obj, IUnit)
                If unit Is Nothing Then Return
                m_DpIndex = unit.DatapointIndexByName(m_GrpIndex - 1, m_DpName)
                If m_DpIndex < 0 Then
                    Me.Enabled = False
                    Return
                End If
                m_Access = unit.Datapoint(m_GrpIndex - 1, m_DpIndex).Access
                Me.Enabled = True
                If Data IsNot Nothing Then DatapointCustomControl_RefreshFromArray(Data)
            Catch ex As Exception
                Me.Enabled = False
                RaiseEvent PassError(ex, Me.Name & ".Init")
            End Try
        End Sub

        Private Sub DatapointCustomControl_RefreshFromArray(ByVal Va As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.RefreshFromArray
            Try
                If Va Is Nothing OrElse m_DpIndex < 0 Then Return
                Dim items As Array = CType(Va.GetValue(m_DpIndex), Array)
                For row As Integer = 1 To Me.NumberOfRows
                    Dim i As Integer = m_PortIndex * Me.NumberOfRows + row - 1
                    If i < items.Length Then Me.RowText(row) = Convert.ToString(items.GetValue(i))
                Next
            Catch ex As Exception
                RaiseEvent PassError(ex, Me.Name & ".RefreshFromArray")
            End Try
        End Sub

        Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Configure
            Values = Nothing
            ArrayIndices = Nothing
        End Sub

        Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.ConfigureDone
        End Sub

        Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Undo
            Values = Nothing
            ArrayIndices = Nothing
        End Sub

        Private Sub Cancel() Implements Global.VALREVEX.VALREVEX.DatapointCustomControl.Cancel
        End Sub
#End Region

    End Class

End Namespace
