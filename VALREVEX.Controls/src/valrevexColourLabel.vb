' A label bound to one datapoint through a valrevexDatapointBase helper, showing a fixed alarm
' text and colouring its background by comparing the current value with the first of the
' datapoint's allowed values. The host drives it through the DatapointCustomControl members. Init
' must run first: it binds the unit, captures the allowed values and disables the control if
' binding fails. After that, most entry points return at once while the control is disabled; the
' rest pass work to the helper and then call ReDraw. Mouse enter and leave raise help-description
' events for the host's status display.
Imports VALREVEX.Service.Data
Imports System.ComponentModel

Public Class valrevexColourLabel
    Inherits System.Windows.Forms.Label
    Implements DatapointCustomControl

#Region "Local variables"
    ''' <summary>
    ''' Holds all binding and value state; the datapoint properties below only forward to it, so the
    ''' label itself keeps no copy of the value.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, False)
    Private myAlarmText As String
    Private myDisabledText As String
    Private myAlarmColour As System.Drawing.Color
    Private myNoAlarmColour As System.Drawing.Color
    ''' <summary>
    ''' Set only in Init. It stays Nothing when there is no datapoint, and then ReDraw never changes
    ''' BackColor while enabled.
    ''' </summary>
    Private dpValues As System.Array ' The Allowed values array
#End Region

    Public Sub New()
        MyBase.New()

        InitializeComponent()
    End Sub 'New

#Region "Public properties"

    <Category("_VistaNET")> _
    <Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            valrevexDpName = Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property

    <Category("_VistaNET")> _
    <Description("The array index of the datapoint this control binds to")> _
    <DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Int32
        Get
            valrevexDpArrayIndex = Base.DpArrayIndex
        End Get
        Set(ByVal Value As Int32)
            Base.DpArrayIndex = Value
        End Set
    End Property

    <Description("The subscription group index for this datapoint")> _
    <DefaultValue(0)> _
    <Category("_VistaNET")> _
    Public Property valrevexGrpIndex() As Int32
        Get
            valrevexGrpIndex = Base.GroupIndex
        End Get
        Set(ByVal Value As Int32)
            Base.GroupIndex = Value
        End Set
    End Property

    <DefaultValue(0)> _
    <Description("The datapoint value can be taken only from specified group or from any available")> _
    <Category("_VistaNET")> _
    Public Property valrevexSpareGroupIndex() As Int32
        Get
            valrevexSpareGroupIndex = Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Int32)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <Category("_VistaNET")> _
    <Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            Base.CtrlIsNotActive = Value
            ' Redraws at once so the label switches between alarm text and disabled text without
            ' waiting for a value change.
            Call ReDraw()
        End Set
    End Property

    <Description("The type of the alarm.")> _
    <Category("_VistaNET")> _
    Public Property valrevexAlarmText() As String
        Get
            valrevexAlarmText = myAlarmText
        End Get
        Set(ByVal Value As String)
            ' Shown unchanged whenever the control is enabled and text is not disabled. The
            ' setters for this text and the colours do not redraw, so changes appear on the next
            ' ReDraw.
            myAlarmText = Value
        End Set
    End Property

    <Description("The colour used when there is an alarm")> _
    <Category("_VistaNET")> _
    Public Property valrevexAlarmColour() As System.Drawing.Color
        Get
            valrevexAlarmColour = myAlarmColour
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myAlarmColour = Value
        End Set
    End Property

    <Description("The colour used when there is no alarm")> _
    <Category("_VistaNET")> _
    Public Property valrevexNoAlarmColour() As System.Drawing.Color
        Get
            valrevexNoAlarmColour = myNoAlarmColour
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myNoAlarmColour = Value
        End Set
    End Property

    <Category("_VistaNET")> _
    <Description("The type of the alarm.")> _
    Public Property valrevexOnDisabledText() As String
        Get
            valrevexOnDisabledText = myDisabledText
        End Get
        Set(ByVal Value As String)
            myDisabledText = Value
        End Set
    End Property

#End Region

#Region " DatapointCustomControl implementations "

    ''' <summary>
    ''' Values is passed ByRef, so the helper may replace the caller's array reference.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Call Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Call Base.GetIndicesArray(ArrayIndices)
    End Sub

    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.DpInputOutput
        End Get
    End Property

    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            GroupIndex = Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Access = Base.Access
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            IsEdited = Base.IsEdited
        End Get
    End Property

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = Base.ConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            UndoCount = Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointAndArrayIndices = Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = Base.ValueTag(Val)
    End Function

    Private Sub iInit(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            ' The implicit conversion of Obj to IUnit throws if Obj is not a unit; the Catch
            ' reports that through OnError tagged with ".Init".
            Dim U As Global.VALREVEX.Service.Data.IUnit = Obj
            ' A failed bind sets Enabled to False, which makes Cancel, Configure, ConfigureDone,
            ' Undo, RefreshFromArray and iSetValue exit early from then on.
            If Not Base.Init(U, Data) Then
                Me.Enabled = False
            Else
                ' Allowed values are read once here; ReDraw compares against element 0 of this
                ' array.
                If Not Base.Datapoint Is Nothing Then dpValues = Base.Datapoint.AllowedValues Else dpValues = Nothing
                Base.ChangeBackground = False
            End If
            ' Runs after both outcomes, so a failed bind immediately shows valrevexOnDisabledText
            ' on SystemColors.Control.
            Call ReDraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Private Sub iCancel() Implements DatapointCustomControl.Cancel
        If Not Me.Enabled Then Exit Sub
        Base.Cancel()
        Call ReDraw()
    End Sub

    Private Sub iConfigure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        If Not Me.Enabled Then Exit Sub
        ' For a read-only datapoint the caller's Values and ArrayIndices arrays are left
        ' untouched.
        If Base.IsReadOnly Then Exit Sub
        Base.Configure(Values, ArrayIndices)
    End Sub

    Private Sub iConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        ' The result goes to the helper before ReDraw, so the colour shown reflects the state
        ' after the outcome is applied.
        If Not Me.Enabled Then Exit Sub
        Base.ConfigureDone(Result)
        Call ReDraw()
    End Sub

    Private Sub iUndo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        If Not Me.Enabled Then Exit Sub
        If Base.IsReadOnly Then Exit Sub
        Base.Undo(Values, ArrayIndices)
        Call ReDraw()
    End Sub

    Private Sub iRefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Not Me.Enabled Then Exit Sub
        ' Repaints only when the helper reports True for this array.
        If Base.GetValueFromArray(Va) Then
            Call ReDraw()
        End If
    End Sub

    Private Sub iSetValue(ByVal Dpi As Short, ByVal Ai As Short, ByVal Value As Object)
        If Not Me.Enabled Then Exit Sub
        If Base.IsReadOnly Then Exit Sub
        Base.SetValue(Dpi, Ai, Value)
        Call ReDraw()
    End Sub

    Private Sub iReset()
        Call Base.Reset()
    End Sub

    Private Sub iResetData()
        Call Base.ResetData()
    End Sub
#End Region

    Private Sub ReDraw()
        ' A failing statement, for example a comparison between incompatible value types, is
        ' skipped and the next one runs; unlike Init and GetHelp, nothing is reported through
        ' OnError.
        On Error Resume Next

        If Me.Enabled AndAlso Not valrevexDisableText Then
            Me.Text = valrevexAlarmText
            ' If allowed values are {0, 1}, a value of 0 gives valrevexAlarmColour and a value of
            ' 1 gives valrevexNoAlarmColour. Any value other than element 0 counts as no alarm.
            ' IIf evaluates both colours before choosing one.
            If Not dpValues Is Nothing Then _
            Me.BackColor = CType(IIf(Base.Value = dpValues(0), valrevexAlarmColour, valrevexNoAlarmColour), System.Drawing.Color)
            ' While the pointer is over the label, the help text is refreshed so it follows the
            ' new value.
            If Base.isMouseOver Then GetHelp()

        Else
            ' Reached both for a disabled control and when valrevexDisableText is set. The
            ' background is reset to the system colour rather than either alarm colour.
            Me.Text = valrevexOnDisabledText
            Me.BackColor = System.Drawing.SystemColors.Control
        End If
    End Sub

    Private Sub valrevexLabel_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Base.isMouseOver = True
        GetHelp()
    End Sub

    Private Sub valrevexLabel_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        ' Raising an empty description clears the host's help text; GetHelp itself never raises an
        ' empty string.
        RaiseEvent OnHelpDescriptionChange("")
        Base.isMouseOver = False
    End Sub

    Private Sub GetHelp()
        Dim sDesc As String
        Try
            sDesc = ""
            ' With text disabled the description is fixed and the helper is not asked.
            If valrevexDisableText Then
                sDesc = "Disabled"
            Else 'Ask for help
                sDesc = Base.GetHelp(Nothing)
            End If
            ' An empty description raises nothing, so the previous help text stays until
            ' MouseLeave clears it.
            If sDesc <> "" Then RaiseEvent OnHelpDescriptionChange(sDesc)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetHelp")
        End Try
    End Sub

End Class
