Imports VALREVEX.VALREVEX

''' <summary>
''' The commit of a screen's TSI (written for Stm16 and OC48, which create it with
''' New valrevexCommit(group, index), register it on their CBW tab and set Committed when the
''' TSI reports an edit): a hidden datapoint control bound to the "Commit" datapoint of the
''' group. Once Committed is set it counts as one edit, so the next Configure writes "Commit"
''' with the TSI's changes (the screens' SortConfig puts it last); ConfigureDone, Undo and
''' Cancel clear it.
''' </summary>
Public Class valrevexCommit
    Inherits Control
    Implements DatapointCustomControl

    Private Base As valrevexDatapointBase
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Sub New(ByVal GroupIndex As Integer, ByVal ArrayIndex As Integer)
        Base = New valrevexDatapointBase(Me, False)
        Base.dpname = "Commit"
        Base.GroupIndex = GroupIndex
        Base.DpArrayIndex = ArrayIndex
        Me.Visible = False
    End Sub

    Public Property Committed() As Boolean
        Get
            Return Base.IsEdited
        End Get
        Set(ByVal Value As Boolean)
            If Value Then
                Base.Value = "Commit"
            Else
                Base.DoUndo()
            End If
        End Set
    End Property

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Custom
        End Get
    End Property

    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Base.Init(CType(Obj, Global.VALREVEX.Service.Data.IUnit), Data)
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return Base.Access
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Configure
        Base.Configure(Values, ArrayIndices)
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Base.ConfigureDone(Result)
    End Sub

    Private Sub Undo(ByRef Values As Array, ByRef ArrayIndices As Array) Implements DatapointCustomControl.Undo
        Base.Undo(Values, ArrayIndices)
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Base.Cancel()
    End Sub

    Private Sub RefreshFromArray(ByVal Va As Array) Implements DatapointCustomControl.RefreshFromArray
        If Va IsNot Nothing Then Base.GetValueFromArray(Va)
    End Sub

End Class
