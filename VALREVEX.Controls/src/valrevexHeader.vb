' A Windows Forms label that shows help text for a datapoint while the mouse is over it. Init
' stores the unit, and the first hover with a group index above zero looks up the datapoint by
' group and name and caches it. On hover, a non-empty description is raised through
' OnHelpDescriptionChange, and leaving raises an empty string. Reset clears the unit and the
' cached datapoint, so the next hover looks it up again.
Imports VALREVEX.Service.Data
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> Public Class valrevexHeader
    Inherits System.Windows.Forms.Label
    Implements valrevexCustomControl
    Private m_Dpame As String
    ''' <summary>
    ''' The group index counts from 1. The default of 0 means no datapoint lookup ever happens.
    ''' </summary>
    Private m_Grpindex As Integer = 0
    Private m_Dparrayindex As Integer = 0

    Private m_Unit As IUnit
    ''' <summary>
    ''' Stays Nothing until a hover resolves it. If the lookup returns Nothing, the next hover tries
    ''' again.
    ''' </summary>
    Private m_Datapoint As IDatapoint = Nothing

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Sub New()
        MyBase.New()
    End Sub
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub
    <System.ComponentModel.Category("_VistaNET")> _
           <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> Property valrevexDpName() As String
        Get
            Return Me.m_Dpame
        End Get
        Set(ByVal value As String)

            Me.m_Dpame = value

        End Set
    End Property
    <System.ComponentModel.DefaultValue(0)> _
<System.ComponentModel.Description("The array index of the datapoint this control binds to")> _
<System.ComponentModel.Category("_VistaNET")> Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Me.m_Dparrayindex
        End Get
        Set(ByVal value As Integer)
            Me.m_Dparrayindex = value
        End Set
    End Property
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.DefaultValue(0)> Property valrevexGrpIndex() As Integer
        Get
            Return Me.m_Grpindex
        End Get
        Set(ByVal value As Integer)
            Me.m_Grpindex = value
        End Set
    End Property

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexLabel
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' DirectCast throws if Obj is not an IUnit. The error is caught and passed out through
            ' OnError, tagged with the control name plus ".Init".
            m_Unit = DirectCast(Obj, IUnit)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Public Sub Reset()
        Try
            m_Unit = Nothing
            m_Datapoint = Nothing
        Catch
        End Try
    End Sub
    Private Sub valrevexLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Try

            Dim Data As String = ""
            ' Converts the 1-based group index to the lookup's zero-based one. For example, a
            ' group index of 2 looks in group 1.
            If (Me.m_Datapoint Is Nothing) AndAlso Not (m_Unit Is Nothing) AndAlso Me.m_Grpindex > 0 Then
                Me.m_Datapoint = m_Unit.DatapointByName((Me.m_Grpindex - 1), Me.m_Dpame)
            End If
            If Not m_Datapoint Is Nothing Then
                Try

                    Data = m_Datapoint.Description
                Catch ex As Exception
                    Data = ""
                End Try
            End If
            ' An empty description raises nothing, so any help text already shown stays.
            If Not Data = "" Then
                RaiseEvent OnHelpDescriptionChange(Data)
            End If
        Catch

        End Try
    End Sub

    Private Sub valrevexLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
        Try
            ' The empty string tells listeners to clear the help text.
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

    Public Sub ResetData()

    End Sub
End Class
