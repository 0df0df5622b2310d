' A Windows Forms time picker bound to a datapoint, with all storage, access, undo and configure
' logic held in a valrevexDatapointBase created in the constructor. Incoming data from Init,
' RefreshFromArray, SetValue, Undo, ConfigureDone and Cancel updates Base first, and then ReDraw
' copies Base.Value, read as a tick count, into the picker. User edits flow the other way:
' valrevexValueChanged writes the picker's ticks back into Base.Value and raises OnValueChange.
' Mouse movement and leaving the control drive help text through OnHelpDescriptionChange, and most
' methods discard exceptions, with only Init and GetHelp reporting them through the OnError event.
Imports VALREVEX.Service.Data


'*************************************************************************************
'  Class: valrevexTimePicker()
'
' Links: DatapointCustomControl
'
' Implements <valrevexTimePicker>: DatapointCustomControl
'
' Description: Control for show current time
'
'*************************************************************************************
<System.CLSCompliant(False)> _
Partial Public Class valrevexTimePicker
    Inherits DateTimePicker
    Implements DatapointCustomControl

    ''' <summary>
    ''' Shared state for every datapoint operation; the control keeps no value of its own apart from
    ''' the time the picker shows.
    ''' </summary>
    Dim Base As valrevexDatapointBase
    ''' <summary>
    ''' Copy and Paste menu built in the constructor and attached as the control's ContextMenu.
    ''' </summary>
    Private WithEvents cMenu As ContextMenu
    Private WithEvents cMenuItemCopy As MenuItem
    Private WithEvents cMenuItemPaste As MenuItem

#Region "Constructor"
    Public Sub New()
        MyBase.New()
        ' Base must exist before any valrevex property is set, because they all forward to it.
        Base = New valrevexDatapointBase(Me, True)
        cMenu = New ContextMenu
        cMenuItemCopy = New MenuItem
        cMenuItemPaste = New MenuItem

        InitializeComponent()

        ' The items are added before their Index is set; the Index values then fix Copy first and
        ' Paste second.
        cMenu.MenuItems.AddRange(New MenuItem() {Me.cMenuItemCopy, Me.cMenuItemPaste})

        Me.cMenuItemCopy.Index = 0
        Me.cMenuItemCopy.Text = ("Copy")
        Me.cMenuItemPaste.Index = 1
        Me.cMenuItemPaste.Text = ("Paste")

        ContextMenu = cMenu

        ' Time format with ShowUpDown gives spin buttons for the time fields instead of a
        ' drop-down calendar.
        Format = DateTimePickerFormat.Time
        ShowUpDown = True
    End Sub
#End Region

#Region "Public Properties"

#Region "VISTA"
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal value As String)
            Base.dpname = value
        End Set
    End Property
    ''' <summary>
    ''' DefaultValue(0) here and on the two index properties below means the designer does not
    ''' serialize a value of 0.
    ''' </summary>
    <System.ComponentModel.DefaultValue(0), _
     System.ComponentModel.Category("_VistaNET"), _
     System.ComponentModel.Description("The array index of the datapoint this control binds to")> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal value As Integer)
            Base.DpArrayIndex = value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The subscription group index for this datapoint")> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.GroupIndex = value
        End Set
    End Property
    <System.ComponentModel.DefaultValue(0), _
    System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("The datapoint value can be taken only from specified group or from any available")> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.SpareGroupIndex = value
        End Set
    End Property
    <System.ComponentModel.Category("_VistaNET"), _
    System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output."), _
    System.ComponentModel.DefaultValue(False)> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal value As Boolean)
            ' Any exception from Base or ReDraw is discarded, so setting this property never
            ' throws.
            Try
                Base.CtrlIsNotActive = value
                ReDraw()
            Catch
            End Try
        End Set
    End Property

    ''' <summary>
    ''' Values is ByRef, so Base may replace the array the caller passed in; GetIndicesArray below
    ''' works the same way.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As Array)
        Base.GetValueArray(Values)
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub
#End Region

#End Region

#Region "DatapointCustomControl"
    ''' <summary>
    ''' Private events still satisfy the interface, so handlers can only be attached through a
    ''' DatapointCustomControl or valrevexCustomControl reference.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            ControlType = DatapointCustomControlTypes.valrevexTimePicker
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
    ''' <summary>
    ''' BothSides is ignored; the count comes from Base alone.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        ConfigureCount = Base.ConfigureCount()
    End Function
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            UndoCount = Base.UndoCount
        End Get
    End Property
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointAndArrayIndices = Base.DatapointAndArrayIndices
        End Get
    End Property

    ''' <summary>Return the value tag associated with the value passed in.</summary>
    ''' <param name="Val">value</param>
    Public Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function

    ''' <summary>
    ''' Obj must be an IUnit or the CType throws, and the error goes out through OnError. If
    ''' Base.Init fails, the control is disabled and greyed, and because the update methods below
    ''' check Enabled, it then ignores data until Reset.
    ''' </summary>
    Private Sub valrevexCustomControl_Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            Me.ForeColor = Color.Black

            If Not (Base.Init(unit, Data)) Then
                Me.Enabled = False
                Me.BackColor = Base.GetDisabledBackColor
                Return
            End If

            If Me.Enabled Then
                ReDraw()
            End If

        Catch E As Exception
            RaiseEvent PassError(E, Me.Name & ".Init")
        End Try
    End Sub
    ''' <summary>
    ''' Base is restored and the display redrawn only while the control is enabled.
    ''' </summary>
    Private Sub valrevexCustomControl_Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                Base.Cancel()
                ReDraw()
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Base fills the ByRef arrays with the pending value and its indices; a disabled or read-only
    ''' control leaves them as they were.
    ''' </summary>
    Private Sub valrevexCustomControl_Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            If Me.Enabled Then
                If Not Base.IsReadOnly Then
                    Base.Configure(Values, ArrayIndices)
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Base records the configure result first, so the redraw shows the state that follows it.
    ''' </summary>
    Private Sub valrevexCustomControl_ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)
                ReDraw()
            End If
        Catch
        End Try
    End Sub
    Private Sub valrevexCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled Then
                If Not Base.IsReadOnly Then
                    Base.Undo(Values, ArrayIndices)
                    ReDraw()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Redraws only when Base.GetValueFromArray returns True, so refreshes that it rejects leave
    ''' the picker untouched.
    ''' </summary>
    Private Sub valrevexCustomControl_RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled Then
                If Not Va Is Nothing Then
                    If Base.GetValueFromArray(Va) Then
                        ReDraw()
                    End If
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Ignored when the control is disabled or read-only; otherwise Base stores the value and the
    ''' picker is redrawn from it.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If Me.Enabled Then
                If Not Base.IsReadOnly Then
                    Base.SetValue(DatapointIndex, ArrayIndex, Value)
                    ReDraw()
                End If
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Re-enables the control, which is the only path shown that undoes the disabling done by a
    ''' failed Init.
    ''' </summary>
    Public Sub Reset()
        Try
            Base.Reset()
            Me.Enabled = True
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Clears Base's data without redrawing, so the picker keeps showing its last time until the
    ''' next ReDraw.
    ''' </summary>
    Public Sub ResetData()
        Try
            Base.ResetData()
        Catch
        End Try
    End Sub
#End Region

#Region "Methods/Functions"
    ''' <summary>
    ''' A disabled control only gets the disabled back colour; its displayed time is not touched.
    ''' </summary>
    Private Sub ReDraw()
        Try

            If Not Me.Enabled Then
                Me.BackColor = Base.GetDisabledBackColor
                Exit Sub
            End If

            Base.SetBackAndForeColor()
            ' Detaching the handler keeps this programmatic value update from running
            ' valrevexValueChanged. Otherwise a redraw would write back into Base.Value and raise
            ' OnValueChange as if the user had edited the time. The handler is attached again
            ' straight after.
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged
            Try
                ' The stored value is a count of ticks. An empty, zero or negative one shows the
                ' current time.
                If Base.Value Is Nothing OrElse Convert.ToInt64(Base.Value) <= 0 Then
                    Me.Value = Date.Now
                Else
                    ' Ticks count 100-nanosecond intervals from midnight on 1 January of year 1,
                    ' so the stored number carries the date as well as the time of day.
                    Me.Value = New DateTime(Convert.ToInt64(Base.Value))
                End If
            Finally
                AddHandler ValueChanged, AddressOf valrevexValueChanged
            End Try
            ' Help is refreshed only while the pointer is over this control, so a background
            ' update does not replace help shown for another control.
            If Base.isMouseOver Then GetHelp()

        Catch
        End Try
    End Sub
    ''' <summary>
    ''' When help is empty no event is raised, so listeners keep the previous description. When text
    ''' is disabled the help is the fixed word "Disabled" instead of Base's text for the value.
    ''' </summary>
    Private Sub GetHelp()
        Try
            Dim Help As String = ""
            If valrevexDisableText Then
                Help = "Disabled"
            Else
                Help = Base.GetHelp(Base.Value)
            End If
            If Help <> "" Then
                RaiseEvent OnHelpDescriptionChange(Help)
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub
#End Region

#Region "overrides"
    ''' <summary>
    ''' Read-only or inactive controls pass focus on at once to the next tab stop, forward,
    ''' searching nested controls and wrapping around, so keyboard focus never rests on them.
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        Try
            If Base.IsReadOnly Or _
                Base.CtrlIsNotActive Then
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True)
            End If
        Catch
        End Try
    End Sub

#Region "valrevexDatapoint events"
    ''' <summary>
    ''' Runs only for user edits, because ReDraw detaches it around its own updates. Ticks are never
    ''' negative, so CULng keeps the count unchanged. Base.Value is set before OnValueChange is
    ''' raised, so listeners read the new value from Base.
    ''' </summary>
    Private Sub valrevexValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ValueChanged
        Try
            Base.Value = CULng(Value.Ticks)
            RaiseEvent OnValueChange()
            If Base.isMouseOver Then GetHelp()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Leave covers focus moving away by keyboard; like MouseLeave it clears the help text and the
    ''' hover flag so that ReDraw stops pushing help.
    ''' </summary>
    Private Sub valrevexTimePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Each mouse move sets the hover flag and queries help again, so the text follows value
    ''' changes while the pointer stays.
    ''' </summary>
    Private Sub valrevexTimePicker_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Base.isMouseOver = True
            GetHelp()
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Sends empty help to clear the description shown for this control.
    ''' </summary>
    Private Sub valrevexTimePicker_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch
        End Try
    End Sub

#End Region
#End Region

End Class
