' Windows Forms date picker bound to a datapoint through a valrevexDatapointBase helper, which
' holds the value, read-only and edit state, colors and help text, while this control only
' converts between that stored value and the picker's DateTime. A host calls Init with a unit and
' data array first. After that, RefreshFromArray, SetValue, Undo, Cancel and ConfigureDone update
' Base, and ReDraw copies Base.Value into the picker. User edits flow the other way: ValueChanged
' stores the date in Base as a ULong, raises OnValueChanged and redraws. Init, Reset and GetHelp
' report exceptions through OnError, while most other members discard them.
Option Strict On
Imports VALREVEX.Service.Data
Imports System.ComponentModel

<System.CLSCompliant(False)> _
Public Class valrevexDatePicker
    Inherits System.Windows.Forms.DateTimePicker
    Implements DatapointCustomControl

    Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
        ' The items are added before their Index and Text are set, and the Index values fix Copy
        ' as the first entry and Paste as the second.
        cMenuItemCopy.Index = 0
        cMenuItemCopy.Text = "Copy"
        cMenuItemPaste.Index = 1
        cMenuItemPaste.Text = "Paste"

        ContextMenu = cMenu

        Format = Windows.Forms.DateTimePickerFormat.Long

    End Sub

#Region "DatapointCustomControl implementation"

    ''' <summary>
    ''' Every datapoint property and interface member below delegates to this single helper. As a
    ''' field initializer it runs right after MyBase.New, so it exists before InitializeComponent
    ''' and the rest of the constructor.
    ''' </summary>
    Private Base As valrevexDatapointBase = New valrevexDatapointBase(Me, True)
    <CategoryAttribute("_VistaNET"), DescriptionAttribute("The datapoint name from units.xml this control binds to")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property
    ''' <summary>
    ''' DefaultValue only tells the designer which value needs no serialization; it does not set the
    ''' initial value, which comes from Base.
    ''' </summary>
    <CategoryAttribute("_VistaNET"), DescriptionAttribute("The array index of the datapoint this control binds to"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property
    <CategoryAttribute("_VistaNET"), DescriptionAttribute("The subscription group index for this datapoint"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    <CategoryAttribute("_VistaNET"), DescriptionAttribute("The datapoint value can be taken only from specified group or from any available"), System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' The same flag makes OnGotFocus pass focus on and makes GetHelp report "Disabled" instead of
    ''' the datapoint's help.
    ''' </summary>
    <CategoryAttribute("_VistaNET"), DescriptionAttribute("Disable the text painting for this control.  Used to disable the control text output."), System.ComponentModel.DefaultValue(False)> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' Exceptions from the helper or from the redraw are discarded, so this setter never
            ' throws.
            Try
                Base.CtrlIsNotActive = Value
                ReDraw()
            Catch ex As Exception
            End Try
        End Set
    End Property

    Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    ''' <summary>
    ''' These events are private or implement the interfaces, so hosts subscribe through
    ''' DatapointCustomControl and valrevexCustomControl rather than through this class.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange(ByVal content As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexDatePicker
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property Access1() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return Base.Access
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    ''' <summary>
    ''' The BothSides argument is not used; the count comes solely from Base.ConfigureCount.
    ''' </summary>
    Private Function Count(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount
    End Function

    Private ReadOnly Property UndoCount1() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property GetData() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function
    ''' <summary>
    ''' A non-IUnit Obj makes DirectCast throw, which is reported through OnError. When Base.Init
    ''' returns False the control is disabled, and every later update method then does nothing until
    ''' Reset enables it again.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = DirectCast(Obj, IUnit)
            ForeColor = System.Drawing.Color.Black
            If Not Base.Init(unit, Data) Then 'inactive
                Me.Enabled = False
                BackColor = Base.GetDisabledBackColor
            Else
                If Me.Enabled Then
                    ReDraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                Base.Cancel()
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Base fills the ByRef Values and ArrayIndices arrays. No redraw happens here; the display
    ''' changes only when ConfigureDone reports the result.
    ''' </summary>
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Undo(Values, ArrayIndices)
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Nothing is redrawn for a null array or when Base reports that the array held no new value
    ''' for this control.
    ''' </summary>
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled AndAlso Not Va Is Nothing AndAlso Base.GetValueFromArray(Va) Then
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.SetValue(DatapointIndex, ArrayIndex, Value)
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Unlike ResetData, this also re-enables the control, undoing the disable done by an inactive
    ''' Init.
    ''' </summary>
    Sub Reset()
        Try
            Base.Reset()
            Me.Enabled = True
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Reset")
        End Try
    End Sub
    Sub ResetData()
        Try
            Base.ResetData()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Disabled controls only get the disabled back color. Enabled ones take their colors from Base
    ''' and show Base.Value as a tick count.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If Not Me.Enabled Then
                BackColor = Base.GetDisabledBackColor
            Else
                Base.SetBackAndForeColor()
                ' Detaching the handler keeps the Value assignment below from running
                ' valrevexValueChanged, which would write back to Base, raise OnValueChanged and
                ' call ReDraw again. The Finally block reattaches it even when the conversion
                ' throws.
                RemoveHandler ValueChanged, AddressOf valrevexValueChanged
                Try
                    ' Nothing, 0 or a negative count shows the current time without storing it in
                    ' Base. A ULong above Int64.MaxValue makes Convert.ToInt64 throw, and ticks
                    ' past DateTime.MaxValue make the constructor throw; in both cases the outer
                    ' Catch leaves the picker showing its previous date.
                    If Base.Value Is Nothing OrElse Convert.ToInt64(Base.Value) <= 0 Then
                        Value = Date.Now
                    Else
                        Value = New DateTime(Convert.ToInt64(Base.Value))
                    End If
                Finally
                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                End Try
                ' Help is refreshed only while the pointer is over the control, as tracked by the
                ' mouse handlers.
                If Base.isMouseOver Then
                    GetHelp()
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' An empty help string is not raised, so it leaves the host's previous text in place. Only
    ''' Leave and MouseLeave send "" to clear it.
    ''' </summary>
    Private Sub GetHelp()
        Try
            Dim helptext As String = ""
            If valrevexDisableText Then
                helptext = "Disabled"
            Else
                helptext = Base.GetHelp(Base.Value)
            End If
            If helptext <> "" Then
                RaiseEvent OnHelpDescriptionChange(helptext)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetHelp")
        End Try
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        Try
            ' Read-only or inactive controls hand focus forward to the next tab stop in the
            ' top-level container, wrapping at the end. MyBase.OnGotFocus still runs afterwards,
            ' outside the Try.
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Dim CTRL As System.Windows.Forms.Control
                CTRL = Me.TopLevelControl
                CTRL.SelectNextControl(Me, True, True, True, True)
            End If
        Catch ex As Exception
        End Try
        MyBase.OnGotFocus(e)

    End Sub
    Private Sub valrevexValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.ValueChanged
        Try
            Dim mydate As DateTime = New DateTime(0)
            mydate = Value
            ' If the date's TypeDescriptor converter cannot produce a ULong, the date's ticks are
            ' stored as a ULong.
            If TypeDescriptor.GetConverter(mydate).CanConvertTo(GetType(ULong)) Then
                ' With the standard DateTime converter this check fails and the Ticks branch runs,
                ' so Base receives the same tick count that ReDraw reads back.
                Base.Value = TypeDescriptor.GetConverter(mydate).ConvertTo(mydate, GetType(ULong))
            Else
                Base.Value = CULng(mydate.Ticks)
            End If
            ' The event is raised before ReDraw, so hosts see the new Base.Value first. ReDraw
            ' then reloads the picker from Base with this handler detached, so the two agree.
            RaiseEvent OnValueChange()
            ReDraw()
            If Base.isMouseOver Then
                GetHelp()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Keyboard focus leaving clears the help text just as the mouse leaving does, and resets the
    ''' flag ReDraw and valrevexValueChanged check.
    ''' </summary>
    Private Sub valrevexDatePicker_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Help is re-requested on every mouse move, not only on entry.
    ''' </summary>
    Private Sub valrevexDatePicker_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Base.isMouseOver = True
            GetHelp()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub valrevexDatePicker_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "context menu"
    ''' <summary>
    ''' These are created as field initializers, so they already exist when the constructor fills
    ''' the menu and assigns it to ContextMenu.
    ''' </summary>
    Private WithEvents cMenu As ContextMenu = New ContextMenu
    Private WithEvents cMenuItemCopy As MenuItem = New MenuItem
    Private WithEvents cMenuItemPaste As MenuItem = New MenuItem
#End Region

End Class
