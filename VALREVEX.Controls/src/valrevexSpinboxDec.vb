' Binds a numeric spin box with a 0.1 step to one datapoint held by a valrevexDatapointBase and
' keeps the two in sync in both directions. ReDraw copies the stored value into the display with
' valrevexValueChanged detached. User changes come in by spinning, typing or pasting, and flow
' back through valrevexValueChanged, the Leave handler or the Paste handler. Each of these checks
' the value against the design-time range and either stores it in Base or rolls the display back.
' The isTyping flag links KeyDown, Leave and ConfigureCount, so an uncommitted typed edit counts
' as one pending change for the host.
Imports System.ComponentModel
Imports VALREVEX.Interfaces
Imports VALREVEX.Service.Data

Partial Public Class valrevexSpinBoxDec
    Implements DatapointCustomControl

    ''' <summary>
    ''' Almost all datapoint state and interface members delegate to this object; the control itself
    ''' keeps only the range limits and the typing flag.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, True) 'true sve i numericne i ne numericne datapointe..izmena.

    ''' <summary>
    ''' Inclusive limits used by CheckRange for pasted, spun and typed values; they live only in the
    ''' control, not in Base.
    ''' </summary>
    Private _dpmax As Single
    Private _dpmin As Single
    ''' <summary>
    ''' Set by the first key press and cleared when a value change arrives or on Leave; while set,
    ''' ConfigureCount reports 1.
    ''' </summary>
    Private isTyping As Boolean = False

    '    ================================
    '    CMENUITEMCOPY.CLICK()
    '    ================================
    Private Sub MsgMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
        Try

            ' The displayed text is copied, not Base.Value, and any clipboard failure is
            ' swallowed.
            Clipboard.SetDataObject(Me.Text)
        Catch
        End Try
    End Sub

    ' ============================================================================
    ' CMENUITEMPASTE.CLICK()
    ' ============================================================================
    Private Sub MsgMenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        Try
            If Me.ReadOnly Then
                Exit Sub
            Else
                ' GetData returns Nothing when the clipboard holds no string, so ToString throws
                ' and the failure is reported through PassError below.
                Dim x As String = Clipboard.GetDataObject().GetData("System.String").ToString
                ' With limits 0 and 10, "7.5" is stored and redrawn, while "12" or "abc" leaves
                ' Base unchanged.
                If IsNumeric(x) AndAlso CheckRange(CSng(x)) Then
                    Base.Value = CType(x, Decimal)
                    Call ReDraw()
                End If
                ' Raised whether or not the pasted text was accepted.
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Paste")
        End Try
    End Sub

    ' ============================================================================
    ' CMENU()
    ' ============================================================================
    Private WithEvents cMenu As New ContextMenu
    Private WithEvents cMenuItemCopy As New MenuItem
    Private WithEvents cMenuItemPaste As New MenuItem

    ''' <summary>
    ''' Builds a two-entry Copy/Paste shortcut menu; the Index values fix the order, and the Click
    ''' handlers above are attached through WithEvents.
    ''' </summary>
    Sub New()
        InitializeComponent()
        ' Create array for menu items.
        Me.cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})

        ' Add menu items to the shortcut menu.
        Me.cMenuItemCopy.Index = 0
        Me.cMenuItemCopy.Text = "Copy"
        Me.cMenuItemPaste.Index = 1
        Me.cMenuItemPaste.Text = "Paste"

        '====================================
        ' Assign shortcut menu to the control.
        Me.ContextMenu = cMenu

    End Sub
    '==========================================================================================================


    <Description("The datapoint name from units.xml this control binds to"), Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property

    <Description("The array index of the datapoint this control binds to"), Category("_VistaNET")> _
    <DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value

        End Set
    End Property

    <Description("The subscription group index for this datapoint"), Category("_VistaNET")> _
    <DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property
    ''' <summary>
    ''' Read only by CheckRange; changing it does not re-check the value already shown.
    ''' </summary>
    <Description("The datapoint maximum allowed value - set at design time"), Category("_VistaNET")> _
    Public Property valrevexDpMax() As Single
        Get
            Return _dpmax
        End Get
        Set(ByVal Value As Single)
            _dpmax = Value
        End Set
    End Property
    <Description("The datapoint minimum allowed value - set at design time"), Category("_VistaNET")> _
    Public Property valrevexDpMin() As Single
        Get
            Return _dpmin
        End Get
        Set(ByVal Value As Single)
            _dpmin = Value
        End Set
    End Property

    <Category("_VistaNET"), Description("The datapoint value can be taken only from specified group or from any available")> _
<DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET")> _
        Public Property valrevexDisableText() As Boolean
        Set(ByVal value As Boolean)
            ' A failure while switching is swallowed, so ReadOnly and Increment keep whatever was
            ' set before the failing step.
            Try
                Base.CtrlIsNotActive = value
                ' Increment 0 makes the spin buttons do nothing. An active, writable control steps by 0.1.
                Me.ReadOnly = Base.CtrlIsNotActive OrElse Base.IsReadOnly
                If Me.ReadOnly Then
                    Me.Increment = 0

                Else
                    Me.Increment = 0.1
                End If
                Call ReDraw()
            Catch

            End Try

        End Set
        Get
            Return Base.CtrlIsNotActive
        End Get
    End Property

    Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub
    ''' <summary>
    ''' Private, but through Implements it is the interface event that hosts receive; it fires on
    ''' the first key press, after each value change, after a committed typed value and after a
    ''' paste.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Event OnHelpDescriptionChange(ByVal HelpDescription As String) Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.SpinBox2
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
    ''' An edit that is typed but not yet committed counts as exactly one pending change, whatever
    ''' Base has recorded; BothSides is not used.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        If isTyping = True Then
            Return 1
        Else
            Return Base.ConfigureCount
        End If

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
    ' ========================================================================
    ' VALUETAG()
    ' ========================================================================
    Public Function ValueTag(ByVal Val As Object) As Byte
        Try
            ' Any failure from Base yields Nothing, which as a Byte becomes 0.
            Return Base.ValueTag(Val)
        Catch
            Return Nothing
        End Try
    End Function

    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim sdk_Datapoint As Global.VALREVEX.Service.Data.IUnit
        Try
            ' Obj is converted implicitly to IUnit; an incompatible object throws here and is
            ' reported through PassError.
            sdk_Datapoint = Obj
            ' A failed bind leaves the control disabled until Reset or ResetData sets Enabled back
            ' to True.
            If Not Base.Init(sdk_Datapoint, Data) Then
                Me.Enabled = False
                MyBase.BackColor = Base.GetDisabledBackColor
            Else
                ' A control the host has already disabled is left alone; only an enabled one gets
                ' its read-only state, spin step and first redraw.
                If Me.Enabled = True Then
                    ' The datapoint's access and the inactive flag decide the read-only state and the spin step.
                    Me.ReadOnly = Base.IsReadOnly OrElse Base.CtrlIsNotActive
                    If Me.ReadOnly Then
                        Me.Increment = 0
                    Else
                        Me.Increment = 0.1
                    End If
                    Call ReDraw()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled = True Then
                ' The redraw afterwards copies whatever value Base holds after cancelling back
                ' into the display.
                Base.Cancel()
                Call ReDraw()
            End If
        Catch
            ' monitor{ERROR}
        End Try
    End Sub

    Private Sub Configure1(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' Disabled or read-only controls contribute nothing to a configure pass, so Values and
            ' ArrayIndices are left untouched.
            If Me.Enabled = True AndAlso Base.IsReadOnly = False Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch
        End Try
    End Sub


    Private Sub ConfigureDone1(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled = True Then
                ' The result goes to Base before the redraw, so the display reflects the outcome.
                Base.ConfigureDone(Result)
                Call ReDraw()
            End If
        Catch
            ' monitor{ERROR}

        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled = True AndAlso Base.IsReadOnly = False Then
                Base.Undo(Values, ArrayIndices)
                Call ReDraw()
            End If
        Catch
            ' monitor{ERROR}

        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' A Nothing array is ignored, and the display is redrawn only when GetValueFromArray
            ' returns True.
            If Me.Enabled = True AndAlso Not Va Is Nothing Then
                If Base.GetValueFromArray(Va) = True Then
                    Call ReDraw()
                End If
            End If
        Catch
            ' monitor{ERROR}

        End Try
    End Sub

    Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try
            ' Writes to a disabled or read-only control are dropped without notice.
            If Me.Enabled = True AndAlso Base.IsReadOnly = False Then

                Base.SetValue(DatapointIndex, ArrayIndex, Value)
                Call ReDraw()
            End If
        Catch
            ' monitor{ERROR}

        End Try
    End Sub

    Public Sub Reset()
        Try
            Base.Reset()
            Me.Enabled = True
            ' Detached so that setting Value to 0 does not write 0 back into Base or raise
            ' OnValueChange; ResetData differs only in the Base call.
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged
            Me.Value = 0
            AddHandler ValueChanged, AddressOf valrevexValueChanged
        Catch
            ' monitor{ERROR}

        End Try

    End Sub

    Public Sub ResetData()
        Try
            Base.ResetData()
            Me.Enabled = True
            ' Same detach-set-reattach pattern as Reset, for the same reason.
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged
            Me.Value = 0

            AddHandler ValueChanged, AddressOf valrevexValueChanged
        Catch
            ' monitor{ERROR}

        End Try
    End Sub


    ' ============================================================================
    ' ONGOTFOCUS()
    ' ============================================================================
    Protected Overloads Overrides Sub OnGotFocus(ByVal e As EventArgs)
        MyBase.OnGotFocus(e)
        Try
            ' Read-only or inactive controls pass focus to the next tab stop, searching forward
            ' into nested containers and wrapping at the end; a missing top-level control throws
            ' and is ignored.
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                With Me.TopLevelControl
                    .SelectNextControl(Me, True, True, True, True)
                End With
            End If
        Catch
        End Try
    End Sub
    ' ============================================================================
    ' REDRAW()
    ' ============================================================================
    Private Sub ReDraw()
        Try
            ' A disabled control only gets the disabled background; its displayed value is not
            ' refreshed.
            If Me.Enabled = False Then
                MyBase.BackColor = Base.GetDisabledBackColor
                Exit Sub
            End If

            Base.SetBackAndForeColor()

            ' Detached so this programmatic update is not treated as a user change, which would
            ' write back to Base and raise OnValueChange; Finally reattaches it even if CDec
            ' throws.
            RemoveHandler ValueChanged, AddressOf valrevexValueChanged
            Try
                ' An inactive control, or a Base value that is not numeric, shows 0 instead of
                ' failing in CDec.
                If Not Base.CtrlIsNotActive AndAlso IsNumeric(Base.Value) Then
                    Me.Value = CDec(Base.Value)
                Else
                    Me.Value = 0
                End If
            Finally
                AddHandler ValueChanged, AddressOf valrevexValueChanged
            End Try

            ' Help text is refreshed only while the pointer is over the control, so a background
            ' refresh does not overwrite another control's help.
            If Base.isMouseOver = True Then
                Call GetHelp()
            End If
        Catch
            ' monitor{ERROR}

        End Try
    End Sub
    ' ========================================================================
    ' GETHELP()
    ' ========================================================================
    Private Sub GetHelp()
        Try
            Dim s As String = ""
            ' When text output is disabled, the help reads "Disabled" whatever the value.
            If Me.valrevexDisableText = True Then
                s = "Disabled"
            Else
                s = Base.GetHelp(Base.Value)
            End If

            ' An empty result is not raised, because an empty description is what MouseLeave and
            ' Leave send to clear the help.
            If s <> "" Then RaiseEvent OnHelpDescriptionChange(s)
            Exit Sub
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetHelp")
        End Try
    End Sub

    ' ========================================================================
    ' PRIVATE FUNCTION CHECKRANGE()
    ' ========================================================================
    Private Function CheckRange(ByVal newValue As Single) As Boolean
        Try
            ' Inclusive on both ends: with min 0 and max 10, 10 passes and 10.1 fails; if min is
            ' above max, every value fails.
            Return newValue >= _dpmin And newValue <= _dpmax
        Catch
            Return False
        End Try
    End Function


    Private Sub valrevexValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.ValueChanged
        Try

            ' Any change outside the design-time range is rolled back, including spin-button
            ' steps. Both limits default to 0, so until valrevexDpMin and valrevexDpMax are set,
            ' only 0 is accepted.
            If CheckRange(CType(Me.Value, Single)) Then
                Base.Value = CDec(Me.Value)
            Else
                ' Rollback path: the handler is detached so restoring the previous value does not
                ' re-enter this method.
                RemoveHandler ValueChanged, AddressOf valrevexValueChanged

                Try
                    If IsNumeric(Base.Value) Then
                        Me.Value = CDec(Base.Value)
                    Else
                        Me.Value = 0
                    End If
                    ' Text is set as well, so the edit area matches the restored Value.
                    Me.Text = Me.Value.ToString
                    ' Colours are reset only when Base.IsEdited is False.
                    If Not Base.IsEdited Then
                        Base.SetBackAndForeColor()
                    End If
                Finally
                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                End Try
            End If
            ' Any value change ends typing mode, so ConfigureCount falls back to Base's count.
            If Me.isTyping = True Then
                Me.isTyping = False
            End If
            ' Raised after a rollback too, not only for accepted values.
            RaiseEvent OnValueChange()

            If Base.isMouseOver = True Then
                Call GetHelp()
            End If
        Catch
            ' monitor{ERROR}

        End Try


    End Sub

    Private Sub valrevexSpinBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            ' The flag lets ReDraw and valrevexValueChanged keep the help text current until
            ' MouseLeave or Leave clears it.
            Base.isMouseOver = True
            Call GetHelp()


        Catch
            ' monitor{ERROR}

        End Try

    End Sub

    ' ========================================================================
    ' VCISPINBOXDEC_LEAVE()
    ' ========================================================================
    Private Sub valrevexSpinBoxDec_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Leave
        Try
            ' Only an edit begun by a key press is checked here; spin-button changes were already
            ' handled by valrevexValueChanged.
            If Me.isTyping = True Then
                Try
                    RemoveHandler ValueChanged, AddressOf valrevexValueChanged
                    ' The typed text is parsed with the handler detached, so the check below
                    ' decides whether it is kept, not valrevexValueChanged.
                    Me.ParseEditText()
                    ' With limits 0 and 10, typing "15" or "abc" restores the previous Base value,
                    ' while "4.2" is stored.
                    If Not IsNumeric(Me.Text) OrElse Not CheckRange(CSng(Me.Text)) Then

                        If IsNumeric(Base.Value) Then
                            Me.Value = CDec(Base.Value)
                        Else
                            Me.Value = 0
                        End If
                        Me.Text = Me.Value.ToString
                        Call Base.SetBackAndForeColor()
                    Else
                        ' Only here is a typed value stored in Base, converted through Single, and
                        ' listeners notified.
                        Base.Value = CSng(Me.Text)
                        RaiseEvent OnValueChange()
                    End If
                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                Catch
                    ' An exception while parsing or converting rolls the display back to Base's
                    ' value, as in the rejected branch.
                    RemoveHandler ValueChanged, AddressOf valrevexValueChanged

                    If IsNumeric(Base.Value) Then
                        Me.Value = CDec(Base.Value)
                    Else
                        Me.Value = 0
                    End If

                    Me.Text = Me.Value.ToString

                    If Not Base.IsEdited Then
                        Base.SetBackAndForeColor()
                    End If


                    AddHandler ValueChanged, AddressOf valrevexValueChanged
                Finally
                    ' Typing mode always ends on Leave, whether the edit was kept, rejected or
                    ' failed.
                    Me.isTyping = False

                End Try
            End If
            ' The empty description clears any help text shown while the control had focus.
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch
            ' monitor{ERROR}

        End Try


    End Sub

    Private Sub valrevexSpinBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Click
        Try
            ' Clicking a read-only or inactive control collapses the selection to the start, so no
            ' text is highlighted.
            If Base.IsReadOnly Or Base.CtrlIsNotActive Then
                Me.Select(0, 0)
            End If
        Catch
            ' monitor{ERROR}

        End Try

    End Sub

    Private Sub valrevexSpinBoxDec_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            ' The empty description clears the help text, and resetting the flag stops later
            ' redraws from refreshing it.
            RaiseEvent OnHelpDescriptionChange("")
            Base.isMouseOver = False
        Catch
            ' monitor{ERROR}

        End Try

    End Sub

    Private Sub valrevexSpinBoxDec_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Try
            ' Only the first key of an edit sets the flag, colours the box Wheat and notifies
            ' listeners, so the host immediately sees one pending change through ConfigureCount.
            If Me.isTyping = False Then
                Me.isTyping = True
                Me.BackColor = Color.Wheat
                RaiseEvent OnValueChange()

            End If
        Catch
            ' monitor{ERROR}

        End Try


    End Sub

End Class
