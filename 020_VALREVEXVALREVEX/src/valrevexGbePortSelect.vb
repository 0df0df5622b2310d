''' <summary>
''' Written for the build: the port selector Eth1000 places on its details, statistics, Q-VLAN and
''' MAC pages (PortSelect1-4) did not ship. A column of port buttons 1-8 (plus 9 and 10 on the
''' statistics page, SelectType "Stats"); picking one sets SelectedPort (1-based, -1 = none) and raises
''' OnPortSelectChanged with the 0-based index and whether that port is enabled. A port that is not
''' enabled (PortEnabled) cannot be picked from its button.
''' </summary>
Public Class valrevexGbePortSelect
    Inherits System.Windows.Forms.UserControl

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
