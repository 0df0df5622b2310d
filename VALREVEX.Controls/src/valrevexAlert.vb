' Watches one datapoint without editing it, and calls a supplied ValueAlert delegate when the
' datapoint's value changes. All datapoint state lives in a shared valrevexDatapointBase held in
' Base: the group index, datapoint name, array index and current value. Init and RefreshFromArray
' both pass incoming data into Base, and the delegate fires only after Base shows or reports a
' changed value. The configure and undo members of DatapointCustomControl give back Nothing or
' zero. Exceptions from data loading and from the help lookup are raised through PassError instead
' of being thrown to the caller.
Imports System.Windows.Forms
Imports System.Drawing
Imports VALREVEX.Service.Extensions
Imports ValrevexService = VALREVEX.Service.Data

Public Class valrevexAlert
    Implements DatapointCustomControl

    ''' <summary>
    ''' Every property, lookup and reset below delegates to this instance, so it holds the only copy
    ''' of the datapoint's state.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Nothing, False)

    ''' <summary>
    ''' Called as (Me, current value, array index) each time a change is detected in Init or
    ''' RefreshFromArray.
    ''' </summary>
    Private ValueChangeAlert As ValueAlert
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Public Sub New(ByVal GroupIndex As Integer, ByVal DpName As String, ByVal ArrayIndex As Integer, ByVal AlertProc As ValueAlert)
        MyBase.New()
        Base.GroupIndex = GroupIndex
        Base.dpname = DpName
        Base.DpArrayIndex = ArrayIndex
        ValueChangeAlert = AlertProc            'make this last so state change does not occur
    End Sub

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.valrevexCCTAlert
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = DatapointAccess.accGroup
        End Get
    End Property
    ''' <summary>
    ''' Always False, because this control never holds an edit of its own.
    ''' </summary>
    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = False
        End Get
    End Property
    ''' <summary>
    ''' Zero configure values, which matches Configure handing back no arrays.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
            ConfigureCount = 0
    End Function
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            UndoCount = 0
        End Get
    End Property
    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointAndArrayIndices = Nothing
        End Get
    End Property

    Public ReadOnly Property DatapointName() As String
        Get
            Return Base.dpname
        End Get
    End Property
    ''' <summary>
    ''' Any exception from Base.ValueTag is swallowed and turned into a tag of 0.
    ''' </summary>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Try
            ValueTag = Base.ValueTag(Val)
        Catch
            Return 0
        End Try
    End Function

    ''' <summary>
    ''' Obj must be an IUnit, and a failed cast is reported through PassError like any other error.
    ''' The old value is taken as a string before Base.Init, so the alert compares text. For
    ''' example, an old value "1" and a new value 2 give "2" &lt;&gt; "1", and the alert fires.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim unt As ValrevexService.IUnit
            Dim prevValue As String
            unt = CType(Obj, ValrevexService.IUnit)
            prevValue = Base.Value
            ' The alert is considered only when Base.Init returns True.
            If Base.Init(unt, Data) Then
                'must call alert to be sure
                Dim NewValue As Object = Base.Value
                ' A new value of Nothing never raises the alert. A previous value of Nothing
                ' compares equal to "" in VB string comparison, so a new empty value raises no
                ' alert either.
                If Not NewValue Is Nothing Then
                    If CStr(NewValue) <> prevValue Then ValueChangeAlert.Invoke(Me, Base.Value, Base.DpArrayIndex)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "valrevexAlert.Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel

    End Sub
    ''' <summary>
    ''' Hands back no values or indices, so there is never anything to write.
    ''' </summary>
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
    Private Sub RefreshFromArray(ByVal Va As Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' The alert runs only when Base.GetValueFromArray reports a change. Any exception
            ' here is passed to PassError.
            If Base.GetValueFromArray(Va) Then
                ValueChangeAlert.Invoke(Me, Base.Value, Base.DpArrayIndex)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "valrevexAlert.RefreshFromArray")
        End Try
    End Sub

    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)

    End Sub
    ''' <summary>
    ''' Errors are swallowed here, and no alert is raised after a reset.
    ''' </summary>
    Private Sub Reset()
        Try
            Base.Reset()
            'alerts are only ran when value changes
        Catch
        End Try
    End Sub

    Private Sub ResetData()
        Try
            Base.ResetData()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GetValueArray(ByRef Values As Array)    ' not common
        Values = Nothing
    End Sub
    Private Sub GetIndicesArray(ByRef ArrayIndices As Array) ' not common

        ArrayIndices = Nothing
    End Sub
    ''' <summary>
    ''' Returns False and leaves Base untouched when the index is unchanged. Otherwise it stores the
    ''' index and resets. For example, with the current index 3, a call with 3 returns False, and a
    ''' call with 4 returns True after Reset.
    ''' </summary>
    Public Function SetGroupIndex(ByVal grpIndex As Integer) As Boolean
        If Base.GroupIndex = grpIndex Then Return False
        Base.GroupIndex = grpIndex
        Reset()
        Return True
    End Function
    'valrevex specific
    Public ReadOnly Property Value() As Object
        Get
            Return Base.Value()
        End Get
    End Property

    ''' <summary>
    ''' Prefers the description of the allowed value that matches the current value. It falls back
    ''' to the datapoint's general description when the value is Nothing, when the value is not
    ''' allowed (index below 0), or when that value's description is Nothing or empty.
    ''' </summary>
    Public Function GetHelp() As String
        Dim vc As Integer
        Dim desc As String
        Dim datapointValue As Object
        Dim msg As String
        Try
            datapointValue = Base.Value
            If datapointValue Is Nothing Then
                msg = Base.Datapoint.Description
            Else
                vc = Base.Datapoint.AllowedValueIndex(Convert.ToString(datapointValue))
                If vc < 0 Then
                    msg = Base.Datapoint.Description
                Else
                    desc = Base.Datapoint.AllowedValueDescription(vc)
                    If desc Is Nothing Then
                        msg = Base.Datapoint.Description
                    ElseIf desc = "" Then
                        msg = Base.Datapoint.Description
                    Else
                        msg = desc
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "valrevexAlert.GetHelp")
            ' After an error is reported, callers receive an empty help text.
            msg = ""
        End Try
        Return msg
    End Function
    ''' <summary>
    ''' The given Value is used only when the datapoint defines status colours; otherwise Base
    ''' chooses the colour for Nothing. On an exception, the result stays at the default Color
    ''' value.
    ''' </summary>
    Public Function GetStatusBackColor(ByVal Value As Object) As Color
        Try
            If Base.DpHasStatusColors Then
                GetStatusBackColor = Base.GetStatusBackColor(Value)
            Else
                GetStatusBackColor = Base.GetStatusBackColor(Nothing)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, "valrevexAlert.GetStatusBackColor")
        End Try
    End Function
    ''' <summary>
    ''' Picks a readable text colour for a known background name: Yellow on Red, Red on Cornsilk,
    ''' and Black for any other name, including Nothing.
    ''' </summary>
    Public Function GetStatusForeColor(ByVal BackColorName As String) As Color
        Try
            Select Case BackColorName
                Case "Red"
                    GetStatusForeColor = Color.Yellow
                Case "Cornsilk"
                    GetStatusForeColor = Color.Red
                Case Else
                    GetStatusForeColor = Color.Black
            End Select
        Catch ex As Exception
            RaiseEvent PassError(ex, "valrevexAlert.GetStatusBackColor")
        End Try
    End Function
End Class
