' Binds one datapoint to the RadioButtonColored children of a group box, so that each button
' stands for one of the datapoint's allowed values. Init must run first: it sets up the shared
' valrevexDatapointBase, pairs the buttons with allowed values in Controls order and hooks their
' events. After that, ReDraw pushes Base.Value into the buttons' checked states and colors. In the
' other direction, valrevexCheckedChanged takes a user's choice back into Base.Value and raises
' the change events. Configure, Undo, Cancel and the refresh calls from the datapoint interface
' are passed to Base, and mouse enter, hover and leave drive the help text through
' OnHelpDescriptionChange.
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms
Imports ValrevexObjects
Imports VALREVEX.Service.Data
Public Class valrevexRadioGroupBox
    Implements DatapointCustomControl


    ''' <summary>
    ''' Holds the datapoint binding, the value and the edit and undo state; most properties and
    ''' interface members here pass straight through to it.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, False)

    Public Sub New()
        InitializeComponent()

        'Set color in base class.
        Base.BackColorDefault = SystemColors.Window
    End Sub
    ''' <summary>
    ''' Buttons accepted in Init, in the order they were met in Controls. This is a VB Collection,
    ''' so items are read with 1-based indices (i + 1) while the loops count from 0.
    ''' </summary>
    Private _radioButtonsCollection As New Collection

    ''' <summary>
    ''' Allowed values of the datapoint, or Nothing when Base has no datapoint. Position i pairs
    ''' with the button at collection position i + 1, and when this is Nothing ReDraw leaves the
    ''' buttons untouched.
    ''' </summary>
    Private dpValues As System.Array

    'Raised when value of radiobutton with mouse over is changed.
    Public Event OnRbValueChanged(ByVal rb As RadioButtonColored)

    <Description("The datapoint name from units.xml this control binds to"), Category("_VistaNET")> _
    Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal value As String)
            Base.dpname = value
        End Set
    End Property

    <Description("The array index of the datapoint this control binds to"), Category("_VistaNET"), DefaultValue(0)> _
    Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal value As Integer)
            Base.DpArrayIndex = value
        End Set
    End Property

    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(value As Integer)
            Base.GroupIndex = value
        End Set
    End Property

    <Description("The datapoint value can be taken only from specified group or from any available"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(value As Integer)
            Base.SpareGroupIndex = value
        End Set
    End Property


    <Description("Disable the backcolor painting for status attributes"), Category("_VistaNET")> _
    Property valrevexDisableBackColor() As Boolean
        Get
            Return isDisabledColor
        End Get
        Set(ByVal value As Boolean)
            isDisabledColor = value
        End Set
    End Property
    ''' <summary>
    ''' Read by Init to set Base.ChangeBackground and by ReDraw to skip Base.SetBackAndForeColor.
    ''' </summary>
    Private isDisabledColor As Boolean

    <Category("_VistaNET"), Description("Indicate if value should be used as text for the label or not")> _
    Property valrevexShowValueAsLabel() As Boolean
        Get
            Return useHiddenValue
        End Get
        Set(ByVal value As Boolean)
            useHiddenValue = value
        End Set
    End Property
    Private useHiddenValue As Boolean


    <Category("_VistaNET"), Description("Indicate if value should be used as text for the label or not")> _
    Property valrevexUseOwnStatusColor() As Boolean
        Get
            Return useOwnStatusColor
        End Get
        Set(ByVal value As Boolean)
            useOwnStatusColor = value
        End Set
    End Property
    ''' <summary>
    ''' Used only in GetBackColor, where it gives the checked button its own StatusColor when the
    ''' datapoint has no status colors.
    ''' </summary>
    Private useOwnStatusColor As Boolean = False

    <Category("_VistaNET"), Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal value As Boolean)
            Base.CtrlIsNotActive = value
            ' Redraws at once so that, once Init has filled dpValues, the buttons take the
            ' inactive color from GetBackColor.
            ReDraw()
        End Set
    End Property
    Public Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.GroupOfRadioButtons
        End Get
    End Property
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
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
    ''' BothSides is ignored; the count comes from Base alone.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property
    Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            'Initialise the base
            Dim u As IUnit = CType(Obj, IUnit)
            ' If Base cannot bind, the whole control is disabled, and the Enabled checks then make
            ' Cancel, Configure, ConfigureDone, Undo, RefreshFromArray and ReDraw do nothing.
            If Not Base.Init(u, Data) Then
                Me.Enabled = False
                Exit Sub
            End If
            ' This reads valrevexDisableBackColor only here, so that property must be set
            ' before Init.
            Base.ChangeBackground = Not valrevexDisableBackColor

            'Search for radiobuttons inside the groupbox
            If Base.Datapoint IsNot Nothing Then
                dpValues = Base.Datapoint.AllowedValues
            Else
                dpValues = Nothing
            End If

            ' Count is the position of the next accepted button, so values go by the order of the
            ' enabled RadioButtonColored children, and other controls and disabled buttons are
            ' skipped. Example: children [Label, rb1, rb2 disabled, rb3] with values {0, 1, 2}
            ' give rb1 = 0 and rb3 = 1.
            Dim Count As Integer = 0

            If dpValues IsNot Nothing Then

                For Each ctl As Control In Controls
                    If ctl IsNot Nothing AndAlso ctl.Enabled Then
                        ' An error on one button is swallowed so that the remaining children are
                        ' still processed.
                        Try
                            ' Matched by type name, so a subclass with another name is skipped.
                            If ctl.GetType().Name = "RadioButtonColored" Then
                                Dim radioBtn As RadioButtonColored = CType(ctl, RadioButtonColored)
                                _radioButtonsCollection.Add(radioBtn)
                                ' Text is value followed by units, e.g. value 1 with units "%"
                                ' gives "1%". With valrevexShowValueAsLabel set, the designer
                                ' text is kept.
                                If Count <= dpValues.GetUpperBound(0) AndAlso Not valrevexShowValueAsLabel Then
                                    radioBtn.Text = dpValues(Count) & Base.dpunits
                                End If
                                radioBtn.HiddenValue = dpValues(Count)
                                ' Read-only state is copied to each button; valrevexCheckedChanged
                                ' checks it to undo user clicks.
                                radioBtn.SetReadOnly = Base.IsReadOnly

                                ' Reset and ResetData detach this handler, and ReDraw detaches and
                                ' reattaches it around its own changes.
                                AddHandler radioBtn.CheckedChanged, AddressOf valrevexCheckedChanged
                                AddHandler radioBtn.MouseEnter, AddressOf ShowHelp
                                AddHandler radioBtn.MouseLeave, AddressOf ClearHelp
                                AddHandler radioBtn.Leave, AddressOf ClearHelp

                                Count += 1
                            End If
                        Catch
                        End Try
                    End If
                Next
                ' Shows the current value at once; when dpValues is Nothing this is skipped and
                ' the buttons keep their designer state.
                ReDraw()
            End If
        Catch ex As Exception
            ' Any error outside the per-button Catch is reported through OnError with this context
            ' text.
            RaiseEvent PassError(ex, "(Init valrevexRadioGroupBox)")
        End Try
    End Sub
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        If Me.Enabled Then
            Base.Cancel()
            ReDraw()
        End If
    End Sub
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        ' A disabled or read-only control adds nothing to Values and ArrayIndices.
        If Me.Enabled AndAlso Not Base.IsReadOnly Then
            Base.Configure(Values, ArrayIndices)
        End If
    End Sub
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        If Me.Enabled Then
            Base.ConfigureDone(Result)
            ReDraw()
        End If
    End Sub
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        If Me.Enabled AndAlso Not Base.IsReadOnly Then
            Base.Undo(Values, ArrayIndices)
            ReDraw()
        End If
    End Sub
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        ' Any error is skipped silently, and ReDraw runs only when Base.GetValueFromArray returns
        ' True.
        On Error Resume Next
        If Me.Enabled Then
            If Base.GetValueFromArray(Va) Then ReDraw()
        End If
    End Sub
    ''' <summary>
    ''' Not part of the interface; like Undo, it does nothing when the control is disabled or
    ''' read-only.
    ''' </summary>
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        If Me.Enabled AndAlso Not Base.IsReadOnly Then
            Base.SetValue(DatapointIndex, ArrayIndex, Value)
            ReDraw()
        End If
    End Sub
    Public Sub Reset()
        Base.Reset()
        ' Unchecks every button with the handler detached, so the reset does not write back into
        ' Base.Value. The handler is not reattached here, only by the next ReDraw.
        For i As Integer = 0 To _radioButtonsCollection.Count - 1
            Dim rb As RadioButtonColored = CType(_radioButtonsCollection(i + 1), RadioButtonColored)
            RemoveHandler rb.CheckedChanged, AddressOf valrevexCheckedChanged
            If rb.Checked Then rb.Checked = False
        Next
    End Sub
    Public Sub ResetData()
        Base.ResetData()
        ' Same unchecking as Reset, after Base.ResetData.
        For i As Integer = 0 To _radioButtonsCollection.Count - 1
            Dim rb As RadioButtonColored = CType(_radioButtonsCollection(i + 1), RadioButtonColored)
            RemoveHandler rb.CheckedChanged, AddressOf valrevexCheckedChanged
            If rb.Checked Then rb.Checked = False
        Next
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        If Base.IsReadOnly Then
            Dim TopLevelControl1 As Control = TopLevelControl
            ' A read-only group never keeps focus: focus moves forward in tab order, into nested
            ' controls, wrapping at the end.
            TopLevelControl1.SelectNextControl(Me, True, True, True, True)
        End If
    End Sub

    Private Sub ReDraw()
        Try
            If Me.Enabled Then
                If Not valrevexDisableBackColor Then
                    Base.SetBackAndForeColor()
                End If

                'Do we have any radiobutton?!
                If dpValues IsNot Nothing Then

                    For i As Integer = 0 To _radioButtonsCollection.Count - 1
                        Dim rb As RadioButtonColored = CType(_radioButtonsCollection(i + 1), RadioButtonColored)
                        ' Buttons with no matching allowed value are skipped and keep their
                        ' checked state and color.
                        If i >= dpValues.GetLowerBound(0) And i <= dpValues.GetUpperBound(0) Then
                            ' Detaching first keeps these programmatic changes from reaching
                            ' valrevexCheckedChanged, which would set Base.Value and raise
                            ' OnValueChange. The remove/add pair also keeps at most one
                            ' subscription per button.
                            RemoveHandler rb.CheckedChanged, AddressOf valrevexCheckedChanged
                            ' Example: with values {10, 20, 30} and Base.Value 20, only the second
                            ' button is checked. The comparison uses VB = on Object values.
                            If Base.Value = dpValues(i) Then
                                rb.Checked = True
                            Else
                                If rb.Checked Then rb.Checked = False
                            End If
                            AddHandler rb.CheckedChanged, AddressOf valrevexCheckedChanged
                            GetBackColor(rb)
                        End If
                    Next 'End For of RadioButtonsCollection
                End If '(dpValues<>Nothing)
            End If 'Endif Enabled
        Catch
        End Try
    End Sub


    Private Sub ShowHelp(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If sender.GetType().Name = "RadioButtonColored" Then
                Dim rb As RadioButtonColored = CType(sender, RadioButtonColored)
                Base.isMouseOver = True
                GetHelp(rb.HiddenValue)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hovering over the box itself, rather than over a button, shows the datapoint's general help.
    ''' </summary>
    Private Sub ShowGroupBoxHelp(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseHover
        On Error Resume Next
        Base.isMouseOver = True
        GetHelp()
    End Sub

    Private Sub valrevexRadioGroupBox_Leave(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Leave
        Try
            Base.isMouseOver = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    Private Sub ClearHelp(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Base.isMouseOver = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Shows help only while the mouse is marked as over the control. Given a value, it asks Base
    ''' for help on that value, and an empty result leaves the current help text in place.
    ''' </summary>
    Private Sub GetHelp(Optional ByVal val As String = Nothing)
        Try
            If Base.isMouseOver Then
                Dim sHelp As String
                If val IsNot Nothing Then
                    sHelp = Base.GetHelp(val)
                Else
                    sHelp = Base.GetHelp()
                End If
                If sHelp <> "" Then
                    RaiseEvent OnHelpDescriptionChange(sHelp)
                End If
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' WinForms raises CheckedChanged on both the newly checked and the newly unchecked button, and
    ''' only the checked one writes its HiddenValue.
    ''' </summary>
    Private Sub valrevexCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim InvokingRadioBtn As RadioButtonColored = CType(sender, RadioButtonColored)

            ' For a read-only button the click is undone by setting Checked back to whether its
            ' value equals Base.Value, with the handler detached so that the change does not
            ' re-enter this method.
            If InvokingRadioBtn.SetReadOnly Then
                RemoveHandler InvokingRadioBtn.CheckedChanged, AddressOf valrevexCheckedChanged
                InvokingRadioBtn.Checked = CBool(IIf(InvokingRadioBtn.HiddenValue = Base.Value, True, False))
                AddHandler InvokingRadioBtn.CheckedChanged, AddressOf valrevexCheckedChanged
            ElseIf InvokingRadioBtn.Checked Then
                ' Base.Value is set before the events are raised, so handlers of OnRbValueChanged
                ' and OnValueChange see the new value.
                Base.Value = InvokingRadioBtn.HiddenValue
                RaiseEvent OnRbValueChanged(InvokingRadioBtn)
                RaiseEvent OnValueChange()
                If Base.isMouseOver Then GetHelp(InvokingRadioBtn.HiddenValue)
            End If
            'Refresh the color for all RadioButtons in the collection
            RefreshRadioButtonColor()
        Catch
        End Try

    End Sub
    Private Sub RefreshRadioButtonColor()
        Try
            For i As Integer = 0 To _radioButtonsCollection.Count - 1
                Dim radioBtn As RadioButtonColored = CType(_radioButtonsCollection(i + 1), RadioButtonColored)
                GetBackColor(radioBtn)
            Next
        Catch
        End Try
    End Sub

    Private Sub GetBackColor(ByVal myColoredButton As RadioButtonColored)
        Try
            'If readonly or NoCheck or not enabled then return only one black value and set color to button

            If Base.IsReadOnly Or Base.CtrlIsNotActive Or myColoredButton.SetNoCheck Or Not myColoredButton.Enabled Then
                myColoredButton.SetColor = SystemColors.Control
            ElseIf IsEdited Then  'If unsend data waits for a response set all values with reservedColor
                myColoredButton.SetColor = Color.Wheat
            ElseIf Base.DpHasStatusColors And myColoredButton.Checked Then
                myColoredButton.SetColor = Base.GetStatusBackColor(myColoredButton.HiddenValue)
            ElseIf useOwnStatusColor And myColoredButton.Checked Then
                myColoredButton.SetColor = myColoredButton.StatusColor
            Else
                myColoredButton.SetColor = SystemColors.Window
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Public hook that recolors a single button with the same rules ReDraw applies.
    ''' </summary>
    Public Sub StateChanged(ByVal myRadioButton As RadioButtonColored)
        Try
            GetBackColor(myRadioButton)
        Catch
        End Try
    End Sub
End Class
