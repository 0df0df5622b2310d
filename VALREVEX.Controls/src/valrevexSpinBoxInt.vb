' Integer spin box bound to a datapoint through a shared valrevexDatapointBase helper (Base),
' which holds the stored value, colours, edit and read-only state. Values come in from the host
' through Init, RefreshFromArray, SetValue, Undo and ConfigureDone, and ReDraw puts them on
' screen. Values go out when the user spins, pastes or types. Each of these paths checks the
' number against valrevexDpMin/valrevexDpMax, writes Base.Value and raises OnValueChange. Whenever
' code sets Me.Value itself, valrevexValueChanged is detached first, so that display updates are
' not taken as user edits. isTyping marks keyboard editing from the first KeyDown until
' ValueChanged or Leave commits or reverts the text.
Imports System.ComponentModel
Imports VALREVEX.Service.Data

Public Class valrevexSpinBoxInt
    Implements DatapointCustomControl


    ''' <summary>
    ''' Helper that every datapoint member of the interface forwards to; the control keeps only the
    ''' range limits and typing state itself.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, True)

    ''' <summary>
    ''' Inclusive upper and lower limits used by CheckRange. Both start at 0, so until they are set
    ''' only the value 0 passes the range check.
    ''' </summary>
    Private m_dpmax As Integer
    Private m_dpmin As Integer

    ''' <summary>
    ''' Set by the first KeyDown and cleared by valrevexValueChanged or Leave; while it is set,
    ''' Leave must commit or revert the typed text.
    ''' </summary>
    Private isTyping As Boolean = False
    ''' <summary>
    ''' Captured in the constructor after InitializeComponent, so it holds the designer increment.
    ''' It is restored whenever the control becomes editable again after Increment was zeroed to
    ''' stop the arrows from changing the value.
    ''' </summary>
    Private m_DefaultInc As Decimal = 0D


    ''' <summary>
    ''' Custom context menu whose Copy and Paste items replace the default ones, so a paste goes
    ''' through the same range check as other input.
    ''' </summary>
    Private WithEvents cMenu As New System.Windows.Forms.ContextMenu
    Private WithEvents cMenuItemCopy As New MenuItem
    Private WithEvents cMenuItemPaste As New MenuItem

    ''' <summary>
    ''' Copies the displayed text, not Base.Value, so when text is disabled it copies the shown 0.
    ''' </summary>
    Private Sub MsgMenuItemCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
        ' Code for Copy
        Clipboard.SetDataObject(Me.Text)
    End Sub

    ''' <summary>
    ''' Any failure, such as a clipboard without a string or non-numeric text making CInt throw, is
    ''' reported through PassError. An out-of-range number is ignored silently. Example with min 0
    ''' and max 100: "150" exits with nothing changed; "42" sets Base.Value to 42, ReDraw shows it,
    ''' and OnValueChange is raised here because ReDraw suppresses the ValueChanged path.
    ''' </summary>
    Private Sub MsgMenuItemPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        ' Code for Paste
        Try
            If Not Me.ReadOnly Then
                Dim strData As String = Clipboard.GetDataObject().GetData("System.String").ToString()
                If Not CheckRange(CInt(strData)) Then Exit Sub
                Base.Value = CInt(strData)
                Me.ReDraw()
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Paste")
        End Try
    End Sub

    Sub New()
        MyBase.New()

        'This call is required by the Component Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        m_DefaultInc = Me.Increment

        ' Items are added first and their Index values then fix Copy above Paste.
        With cMenu.MenuItems
            .AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
        End With

        With cMenuItemCopy
            .Index = 0
            .Text = "Copy"
        End With

        With cMenuItemPaste
            .Index = 1
            .Text = "Paste"
        End With

        ' Associate the context menu with this control.
        Me.ContextMenu = cMenu

    End Sub


    ''' <summary>
    ''' The binding properties here store straight into Base, so Base sees design-time settings
    ''' before Init runs.
    ''' </summary>
    <Description("The datapoint name from units.xml this control binds to"), Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property


    <Description("The array index of the datapoint this control binds to"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property


    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept locally rather than in Base; CheckRange reads it as the upper bound.
    ''' </summary>
    <Description("The datapoint minimum allowed value - set at design time"), Category("_VistaNET")> _
    Public Property valrevexDpMax() As Integer
        Get
            Return m_dpmax
        End Get
        Set(ByVal Value As Integer)
            m_dpmax = Value
        End Set
    End Property

    ''' <summary>
    ''' Kept locally; CheckRange reads it as the lower bound.
    ''' </summary>
    <Description("The datapoint maximum allowed value - set at design time"), Category("_VistaNET")> _
    Public Property valrevexDpMin() As Integer
        Get
            Return m_dpmin
        End Get
        Set(ByVal Value As Integer)
            m_dpmin = Value
        End Set
    End Property


    <Description("The datapoint value can be taken only from specified group or from any available"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    ''' <summary>
    ''' Turning this on makes the box read-only and zeroes Increment, so neither typing nor arrows
    ''' change the value, and ReDraw then shows 0 hidden in the system control colour. Turning it
    ''' off restores the designer increment. Errors in the setter are swallowed.
    ''' </summary>
    <Category("_VistaNET"), Description("Disable the text painting for this control.  Used to disable the control text output."), DefaultValue(False)> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            Try
                Base.CtrlIsNotActive = Value
                Me.ReadOnly = Value
                If Value Then
                    Me.Increment = 0
                Else
                    Me.Increment = m_DefaultInc
                End If

                Me.ReDraw()
            Catch
            End Try
        End Set
    End Property

#Region "Custom Control Interfaces"

    Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub


    ''' <summary>
    ''' Private, yet the host can still subscribe through the interface; raised after every
    ''' committed or reverted edit and on the first keystroke.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property valrevexControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.Spinbox_Integer
        End Get
    End Property

    Private ReadOnly Property valrevexGroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property valrevexAccess() As DatapointAccess Implements DatapointCustomControl.Access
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
    ''' Returns Base.ConfigureCount whatever BothSides is.
    ''' </summary>
    Private Function valrevexConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount
    End Function

    Private ReadOnly Property valrevexUndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property valrevexDatapointIndexes() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property


    Public Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function

    ''' <summary>
    ''' A failed IUnit cast or any other error goes to PassError. If Base.Init returns False, the
    ''' control is disabled with the disabled back colour and not drawn. Otherwise it becomes
    ''' read-only when the datapoint is read-only or text is disabled, and Increment is zeroed in
    ''' that case so the arrows do nothing.
    ''' </summary>
    Private Sub valrevexInit(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            Dim unit As IUnit = CType(Obj, IUnit)
            Me.ForeColor = Color.Black

            ' Init the base container
            If Not Base.Init(unit, Data) Then
                Me.Enabled = False
                Me.BackColor = Base.GetDisabledBackColor
                Exit Sub
            End If

            ' A control disabled beforehand stays disabled here, and only its back colour is set
            ' later by ReDraw.
            If Me.Enabled Then
                Me.ReadOnly = Base.IsReadOnly Or valrevexDisableText
                If Base.IsReadOnly Or Me.ReadOnly Then
                    Me.Increment = 0
                Else
                    Me.Increment = m_DefaultInc
                End If

                Me.ReDraw()
            End If

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Lets Base discard its state, then ReDraw shows whatever Base.Value holds afterwards;
    ''' disabled controls are skipped.
    ''' </summary>
    Private Sub valrevexCancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                Base.Cancel()
                Me.ReDraw()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only enabled, writable controls add their values and indices to the arrays the host
    ''' collects.
    ''' </summary>
    Private Sub valrevexConfigure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Hands the result to Base and redraws, so colours and value reflect the outcome.
    ''' </summary>
    Private Sub valrevexConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)
                Me.ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub valrevexUndo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Undo(Values, ArrayIndices)
                Me.ReDraw()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Null arrays are ignored, and the display is redrawn only when Base.GetValueFromArray reports
    ''' True.
    ''' </summary>
    Private Sub valrevexRefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled AndAlso Va IsNot Nothing AndAlso Base.GetValueFromArray(Va) Then Me.ReDraw()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Ignored for disabled or read-only datapoints; errors are swallowed.
    ''' </summary>
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.SetValue(DatapointIndex, ArrayIndex, Value)
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Re-enables the control and shows 0 with the handler detached, so neither OnValueChange nor a
    ''' write to Base.Value follows.
    ''' </summary>
    Public Sub Reset()
        Try
            Base.Reset()
            Me.Enabled = True

            RemoveHandler ValueChanged, AddressOf valrevexValueChanged 'avoid RaiseEvent OnValueChange() event being called
            Me.Value = 0D
            AddHandler ValueChanged, AddressOf valrevexValueChanged
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Same as Reset but leaves Enabled as it is.
    ''' </summary>
    Public Sub ResetData()
        Try
            Base.ResetData()
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged 'avoid RaiseEvent OnValueChange() event being called
            Me.Value = 0D
            AddHandler ValueChanged, AddressOf valrevexValueChanged
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Raised with quick-help text; an empty string tells the host to clear it.
    ''' </summary>
    Shadows Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

#End Region

#Region "Private Functions"

    ''' <summary>
    ''' Central display routine. A disabled control only gets the disabled back colour. The handler
    ''' is detached so the update neither writes back to Base nor raises OnValueChange, and Finally
    ''' reattaches it even if CInt throws. With text disabled, 0 is shown in SystemColors.Control so
    ''' the digit is not visible.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If Not Me.Enabled Then
                Me.BackColor = Base.GetDisabledBackColor
                Exit Sub
            End If

            Base.SetBackAndForeColor()

            RemoveHandler ValueChanged, AddressOf valrevexValueChanged 'avoid RaiseEvent OnValueChange() event being called
            Try
                If Not Base.CtrlIsNotActive Then
                    Me.Value = CInt(Base.Value)
                Else
                    Me.Value = 0D
                    Me.ForeColor = SystemColors.Control
                End If
            Finally
                AddHandler ValueChanged, AddressOf valrevexValueChanged
            End Try

            ' Keeps the quick help in step with the newly shown value while the pointer is over
            ' the control.
            If Base.isMouseOver Then GetHelp() 'Update the quick HELP if mouse is over

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Sends "Disabled" when text is disabled, otherwise Base's description of the current value.
    ''' Empty text is not sent, so the host keeps its previous help.
    ''' </summary>
    Private Sub GetHelp()
        Try
            Dim strValue As String = ""
            If valrevexDisableText Then
                strValue = "Disabled"
            Else
                strValue = Base.GetHelp(Base.Value)
            End If

            If strValue <> "" Then RaiseEvent OnHelpDescriptionChange(strValue)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetHelp")
        End Try
    End Sub

    ''' <summary>
    ''' Inclusive on both ends: with min -10 and max 10, 10 passes and 11 fails.
    ''' </summary>
    Private Function CheckRange(ByVal CurrValue As Integer) As Boolean
        Try
            CheckRange = (CurrValue >= m_dpmin And CurrValue <= m_dpmax)
        Catch
            CheckRange = False
        End Try
    End Function

    ''' <summary>
    ''' Moves focus forward to the next tab stop inside the top-level control, wrapping around, so a
    ''' read-only or text-disabled box can never be edited from the keyboard. A missing top-level
    ''' control throws, and the error is swallowed.
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        Try
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then 'Items CANNOT get focus...   user should not be able to edit!
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True) 'Just move to next control
            End If
        Catch

        End Try
    End Sub

#End Region

#Region "Object Handlers"

    ''' <summary>
    ''' Runs after a spin or a committed edit. An out-of-range or inactive value snaps back to
    ''' Base.Value with the handler detached; example: with max 100, spinning to 101 shows 100
    ''' again. A valid value is stored in Base.Value. OnValueChange is raised in both cases.
    ''' </summary>
    Private Sub valrevexValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.ValueChanged
        'Event handler for value changed stimulation from datapoint value from server
        Try
            'Need to make sure that the value seen is inside the range...
            If Base.CtrlIsNotActive OrElse (Not CheckRange(Me.Value)) Then
                'if it's not, reset to last value and do not configure
                RemoveHandler ValueChanged, AddressOf valrevexValueChanged
                ' Text is set too, so the shown text matches the reverted value; colours are reset
                ' only when Base has no pending edit.
                Try
                    Me.Value = CInt(Base.Value)
                    Me.Text = Me.Value.ToString
                    If Not Base.IsEdited Then Base.SetBackAndForeColor()
                Finally
                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                End Try
            Else
                'Value is ok, set it...
                Base.Value = System.Convert.ToInt32(Me.Value)
            End If

            ' The value has now been committed, so a later Leave must not process the text again.
            If isTyping Then isTyping = False
            RaiseEvent OnValueChange()

            If Base.isMouseOver Then GetHelp()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Clears the help and, if the user typed, commits the text itself with the handler detached.
    ''' Empty text, text ending in "-" or "..", and out-of-range numbers all reach the revert below.
    ''' Only an in-range number jumps to HandleValue.
    ''' </summary>
    Private Sub valrevexSpinBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            If isTyping Then
                Try
                    RemoveHandler ValueChanged, AddressOf valrevexValueChanged
                    ' The handler is detached, so committing the typed text does not run
                    ' valrevexValueChanged. Leave does its own range check here.
                    ParseEditText()
                    If Me.Text <> "" Then  'user did not delete everything
                        ' Incomplete entries skip CInt and fall through to the revert, the same as
                        ' empty text.
                        If Me.Text.EndsWith("-") OrElse Me.Text.EndsWith("..") Then
                            'OK
                        Else
                            ' Non-numeric text makes CInt throw, and the Catch below reverts.
                            If CheckRange(CInt(Me.Text)) Then
                                'Entered value is in range...
                                GoTo HandleValue
                            End If
                        End If
                    End If
                    'Value is out of range, revert to default value...
                    Me.Value = CInt(Base.Value)
                    Me.Text = Me.Value.ToString
                    Base.SetBackAndForeColor()
                    GoTo WeAreDone

' Falls through to WeAreDone, so the handler is reattached on both the commit path and the revert
' path.
HandleValue:        'Enter value into datapoint
                    Base.Value = CInt(Me.Text)
                    RaiseEvent OnValueChange()


WeAreDone:          AddHandler ValueChanged, AddressOf valrevexValueChanged
                Catch
                    'Problem, return to original value...
                    RemoveHandler ValueChanged, AddressOf valrevexValueChanged
                    Me.Value = CInt(Base.Value)
                    Me.Text = Me.Value.ToString
                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                Finally
                    ' Runs on every outcome, so the next KeyDown starts a new edit.
                    isTyping = False
                End Try
            End If
            ' Focus has left, so hover help must not be refreshed by later ReDraw calls.
            Base.isMouseOver = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Marks hover and refreshes the help on every move, so the text follows value changes.
    ''' </summary>
    Private Sub valrevexSpinBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            Base.isMouseOver = True
            GetHelp()
        Catch
        End Try
    End Sub

    Private Sub valrevexSpinBoxDec_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' On a read-only or inactive box, the caret goes to the start of the text.
    ''' </summary>
    Private Sub valrevexSpinBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Try
            If Base.IsReadOnly Or Base.CtrlIsNotActive Then
                Me.Select(0, 0) 'Scroll to beginning of text...
            End If

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Only the first key of an edit acts. It paints the wheat back colour as an uncommitted-edit
    ''' marker and raises OnValueChange so the host knows editing began, although Base.Value is
    ''' unchanged until commit.
    ''' </summary>
    Private Sub valrevexSpinBoxDec_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Try
            If isTyping Then Exit Sub
            isTyping = True
            Me.BackColor = Color.Wheat
            RaiseEvent OnValueChange()

        Catch
        End Try
    End Sub

#End Region

End Class
