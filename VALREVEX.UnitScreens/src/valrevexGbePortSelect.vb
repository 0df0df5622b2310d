''' <summary>
''' Written for the build: the port selector Eth1000 places on its details, statistics, Q-VLAN and
''' MAC pages (PortSelect1-4) did not ship. A column of port buttons 1-8 (plus 9 and 10 on the
''' statistics page, SelectType "Stats"); picking one sets SelectedPort (1-based, -1 = none) and raises
''' OnPortSelectChanged with the 0-based index and whether that port is enabled. A port that is not
''' enabled (PortEnabled) cannot be picked from its button. Its page reads it as a datapoint control of
''' its group (valrevexGrpIndex, 1-based): Paddleboard follows the group's "PaddleBoard" (Eth1000's
''' flipPorta enables the port detail boxes only for a "86498-" paddleboard).
''' </summary>
Public Class valrevexGbePortSelect
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

    Public Delegate Sub PortSelectChangedHandler(ByVal Idx As Integer, ByVal Enabled As Boolean)
    Public Event OnPortSelectChanged As PortSelectChangedHandler

    Private m_SelectedPort As Integer = -1
    Private m_SelectType As String = ""
    Private m_PortEnabled(9) As Boolean
    Private m_Buttons As New List(Of RadioButton)
    Private m_Setting As Boolean = False

    ''' <summary>The group the selector belongs to on the screen (as its siblings are placed).</summary>
    Public Property valrevexGrpIndex As Integer

    ''' <summary>While True the next pick is a page (re)load of the screen.</summary>
    Public Property SelectLoading As Boolean

    ''' <summary>The paddleboard part number the ports sit on ("86498-..." when modules are fitted).</summary>
    Public Property Paddleboard As String = ""

    Public Sub New()
        For i As Integer = 0 To 9
            m_PortEnabled(i) = True
        Next
        BuildButtons()
    End Sub

    ''' <summary>"Details", "Stats", "Qvlans" or "Mac": the page the selector serves. "Stats" adds ports 9 and 10.</summary>
    Public Property SelectType As String
        Get
            Return m_SelectType
        End Get
        Set(value As String)
            m_SelectType = value
            BuildButtons()
        End Set
    End Property

    Public Property PortEnabled(ByVal Idx As Integer) As Boolean
        Get
            If Idx < 0 Or Idx > 9 Then Return False
            Return m_PortEnabled(Idx)
        End Get
        Set(value As Boolean)
            If Idx < 0 Or Idx > 9 Then Exit Property
            m_PortEnabled(Idx) = value
            If Idx < m_Buttons.Count Then m_Buttons(Idx).Enabled = value
        End Set
    End Property

    Public Property SelectedPort As Integer
        Get
            Return m_SelectedPort
        End Get
        Set(value As Integer)
            If value < 1 Or value > m_Buttons.Count Then value = -1
            m_SelectedPort = value
            m_Setting = True
            For i As Integer = 0 To m_Buttons.Count - 1
                m_Buttons(i).Checked = (i = value - 1)
            Next
            m_Setting = False
            SelectLoading = False
            If value > 0 Then
                RaiseEvent OnPortSelectChanged(value - 1, PortEnabled(value - 1))
            End If
        End Set
    End Property

    Private m_PaddleboardIndex As Integer = -1
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Private ReadOnly Property ControlType As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexLabel
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            m_PaddleboardIndex = CType(Obj, Service.Data.IUnit).Groups()(valrevexGrpIndex - 1).DatapointIndexByName("PaddleBoard")
            RefreshFromArray(Data)
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    ''' <summary>A new paddleboard is taken as a new pick of the selected port, so the page redraws it.</summary>
    Private Sub RefreshFromArray(ByVal Va As Array) Implements DatapointCustomControl.RefreshFromArray
        If Va Is Nothing OrElse m_PaddleboardIndex < 0 Then Exit Sub
        Dim value As String = CStr(CType(Va.GetValue(m_PaddleboardIndex), Array).GetValue(0))
        If value = Paddleboard Then Exit Sub
        Paddleboard = value
        If m_SelectedPort > 0 Then SelectedPort = m_SelectedPort
    End Sub

    Private ReadOnly Property Access As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return DatapointAccess.Read
        End Get
    End Property

    Private ReadOnly Property GroupIndex As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return valrevexGrpIndex
        End Get
    End Property

    Private ReadOnly Property IsEdited As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return False
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Nothing
        End Get
    End Property

    Private ReadOnly Property UndoCount As Short Implements DatapointCustomControl.UndoCount
        Get
            Return 0
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return 0
    End Function

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    Private Sub BuildButtons()
        Controls.Clear()
        m_Buttons.Clear()
        Dim count As Integer = If(m_SelectType = "Stats", 10, 8)
        For i As Integer = 0 To count - 1
            Dim b As New RadioButton()
            b.Text = CStr(i + 1)
            b.Tag = i + 1
            b.Location = New Point(2, 2 + i * 20)
            b.Size = New Size(36, 18)
            b.Enabled = m_PortEnabled(i)
            b.Checked = (i = m_SelectedPort - 1)
            AddHandler b.CheckedChanged, AddressOf Button_CheckedChanged
            m_Buttons.Add(b)
            Controls.Add(b)
        Next
    End Sub

    Private Sub Button_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs)
        Dim b As RadioButton = CType(sender, RadioButton)
        If m_Setting Or Not b.Checked Then Exit Sub
        SelectedPort = CInt(b.Tag)
    End Sub

End Class
