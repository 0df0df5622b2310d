' A WinForms DomainUpDown that shows one datapoint held in valrevexDatapointBase (Base) as its
' value followed by its unit text, and lets the user pick among the datapoint's allowed values.
' Init loads the allowed values into Items. Host calls such as Cancel, ConfigureDone, Undo,
' RefreshFromArray and SetValue delegate to Base and then call ReDraw, which copies Base.Value
' back into the text. User changes flow the other way: valrevexTextChanged strips the unit, writes
' Base.Value and raises OnValueChange. Every text write made by the code is wrapped in
' RemoveHandler/AddHandler of valrevexTextChanged, so display updates never feed back into
' Base.Value.
Imports System.Windows.Forms
Imports System.ComponentModel
Imports VALREVEX.Service.Data
Imports Defs
Imports System

<System.CLSCompliant(False)>
Public Class valrevexSpinBoxText
    Inherits DomainUpDown

    Implements valrevexCustomControl
    Implements DatapointCustomControl

    'VALREVEX Add In Base
    Private Base As New valrevexDatapointBase(Me, True)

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

    <Description("The datapoint value can be taken only from specified group or from any available"), Category("_VistaNET"), DefaultValue(0)> _
    Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET"), DefaultValue(False)> _
    Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' The inactive flag and ReadOnly are set together. When the flag turns on, the text
            ' becomes "-" without going through valrevexTextChanged. ReDraw then paints the state
            ' either way, and any exception is swallowed.
            Try
                Base.CtrlIsNotActive = Value
                Me.ReadOnly = Value
                RemoveHandler TextChanged, AddressOf valrevexTextChanged
                If Base.CtrlIsNotActive Then
                    SelectedItem = Nothing
                    Text = "-"
                End If
                AddHandler TextChanged, AddressOf valrevexTextChanged
                ReDraw()
            Catch
            End Try
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As Array)
        Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

#Region "Supported Events"
    ''' <summary>
    ''' The event is declared Private but implements the interface event, so hosts subscribe through
    ''' DatapointCustomControl and not through this class.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError
#End Region

    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.SpinBoxText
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
    ''' BothSides is ignored; the count always comes from Base.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount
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

    Public Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function

    'Initialize Custom Control DLL
    '-------------------------------------------------------
    'INITIALIZED INFO:
    '[Unit, Datapoint]
    '-------------------------------------------------------
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        ' A failed cast of Obj to IUnit, or any other exception here, is reported through
        ' PassError with the name "Init" and is not thrown to the caller.
        Try
            Dim valrevexUnit As IUnit = CType(Obj, IUnit)

            'ValrevexBase Init
            If Not Base.Init(valrevexUnit, Data) Then
                ' Disabling here makes every later host call return early, because each one checks
                ' Enabled first.
                Enabled = False
                Exit Sub
            End If

            ' Items is filled only for a writable, enabled control. Each entry is the allowed
            ' value joined to the unit text, e.g. allowed value 5 with units " bar" gives "5 bar".
            ' A read-only control keeps Items empty.
            If Not Base.IsReadOnly And Enabled = True Then

                Dim alw As Object = Nothing
                If Not Base.Datapoint Is Nothing Then alw = Base.Datapoint.AllowedValues

                If alw IsNot Nothing Then
                    For i As Integer = 0 To alw.Length - 1
                        Items.Add(alw(i) & Base.dpunits)
                    Next
                End If
            ElseIf Base.IsReadOnly Then
                Me.ReadOnly = True
            End If

            ReDraw()

        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        ' A disabled control ignores Cancel, Configure, ConfigureDone, Undo, RefreshFromArray and
        ' SetValue.
        If Enabled = False Then Exit Sub
        Base.Cancel()
        ReDraw()
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        If Enabled = False Then Exit Sub
        ' Unlike the other host calls, Configure only hands the values out through the ByRef
        ' arrays and does not redraw.
        If Not Base.IsReadOnly Then Base.Configure(Values, ArrayIndices)
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        If Enabled = False Then Exit Sub
        Base.ConfigureDone(Result)
        ReDraw()
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        If Enabled = False Then Exit Sub
        If Not Base.IsReadOnly Then
            Base.Undo(Values, ArrayIndices)
            ReDraw()
        End If
    End Sub

    'Refreshes Datapoint from Array
    '-----------------------------------------------------------------------
    'IN: Datapoints and ArrayIndices
    'Array Va
    '----------------------------------------------------------------------
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Enabled = False Then Exit Sub
        ' The text is repainted only when Base reports that the array held a value for this
        ' datapoint.
        If Base.GetValueFromArray(Va) = True Then
            ReDraw()
        End If
    End Sub

    'SET VALUE TO DATAPOINT VALUE ARRAY
    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        If Enabled = False Then Exit Sub
        If Not Base.IsReadOnly Then
            Base.SetValue(DatapointIndex, ArrayIndex, Value)
            ReDraw()
        End If
    End Sub

    'Reset
    Public Sub Reset()
        ' Clears the value and the selection without raising OnValueChange; nothing is repainted,
        ' so the text stays empty until the next ReDraw.
        Base.Reset()
        RemoveHandler TextChanged, AddressOf valrevexTextChanged
        SelectedItem = Nothing
        Text = ""
        AddHandler TextChanged, AddressOf valrevexTextChanged
    End Sub

    Public Sub ResetData()
        ' Like Reset, but SelectedItem is left as it is.
        Base.ResetData()
        RemoveHandler TextChanged, AddressOf valrevexTextChanged
        Text = ""
        AddHandler TextChanged, AddressOf valrevexTextChanged
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        ' A read-only or inactive control passes focus on to the next tab stop of its top-level
        ' control, searching forward through nested controls and wrapping around.
        If Base.IsReadOnly = True OrElse Base.CtrlIsNotActive = True Then
            With TopLevelControl
                .SelectNextControl(Me, True, True, True, True)
            End With
        End If
    End Sub

#Region "Custom Code"
    ''' <summary>
    ''' Set by mouse move and click and cleared on leave or mouse leave; GetHelp raises help text
    ''' only while it is true.
    ''' </summary>
    Private isMouseOver As Boolean = False
    Dim temptext As String

    Private Sub ReDraw()
        Try
            ' A disabled control only gets the disabled back color, and its text is left
            ' untouched.
            If Enabled = False Then
                BackColor = Base.GetDisabledBackColor
                Exit Sub
            End If
            Base.SetBackAndForeColor()
            ' Without the unhook, showing the value would run valrevexTextChanged, write the text
            ' back to Base.Value and raise a change that never happened.
            RemoveHandler TextChanged, AddressOf valrevexTextChanged
            If Base.CtrlIsNotActive = False Then
                SelectedItem = Base.Value & Base.dpunits
                ' Text is set as well as SelectedItem, so the value is shown even when it is not
                ' one of the Items entries.
                Text = CStr(Base.Value & Base.dpunits)
            Else
                SelectedItem = Nothing
                Text = "-"
            End If
            AddHandler TextChanged, AddressOf valrevexTextChanged
            If Base.isMouseOver = True Then
                GetHelp()
            End If
        Catch
        End Try
    End Sub

    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' While inactive, text changes are never written to Base.
            If Base.CtrlIsNotActive Then Exit Sub
            If Base.dpunits Is Nothing Then
                Base.Value = Text
            Else
                ' Every occurrence of the unit text is removed, so "5 bar" with units " bar"
                ' stores "5".
                Base.Value = Replace(Text, Base.dpunits, "")
            End If
            ' Collapses the selection to the start so the shown text is not left highlighted.
            Me.Select(0, 0)
            RaiseEvent OnValueChange()
            If isMouseOver = True Then
                GetHelp()
            End If
        Catch
            ' Any failure while storing the value repaints the text from Base.Value, undoing the
            ' change on screen.
            ReDraw()
        End Try
    End Sub

    Private Sub GetHelp()
        Try
            If isMouseOver = True Then
                If Base.Datapoint IsNot Nothing Then
                    RaiseEvent OnHelpDescriptionChange(Base.Datapoint.Description)
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    ''' <summary>
    ''' Each mouse move over the control marks it as hovered and raises the datapoint description as
    ''' help.
    ''' </summary>
    Private Sub valrevexSpinBox_Enter(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
        isMouseOver = True
        GetHelp()
    End Sub

    Private Sub valrevexSpinBox_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click
        isMouseOver = True
        RemoveHandler TextChanged, AddressOf valrevexTextChanged
        If Base.CtrlIsNotActive Then
            SelectedItem = Nothing
            Text = "-"
        End If
        AddHandler TextChanged, AddressOf valrevexTextChanged
    End Sub

    Private Sub valrevexSpinBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave, Me.MouseLeave
        ' An empty description clears the help display of the host.
        RaiseEvent OnHelpDescriptionChange("")
        isMouseOver = False
    End Sub

    Private Sub valrevexSpinBoxText_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Delete and Backspace put back the text of the stored value, so characters cannot be
        ' erased.
        If e.KeyCode = Keys.Delete Or e.KeyCode = Keys.Back Then
            Text = CStr(Base.Value & Base.dpunits)
            Me.Select(0, 0)
        End If
        ' The text saved here is written back by the KeyPress handler, so typed characters do not
        ' change the shown value.
        temptext = Text
        e.Handled = True
    End Sub

    Private Sub valrevexSpinBoxText_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Text = temptext
        Me.Select(0, 0)
        e.Handled = True
    End Sub

#Region "Context Menu Copy and Paste"
    'Context menu 
    Private WithEvents cMenu As ContextMenu
    Private WithEvents cMenuItemCopy As MenuItem
    Private WithEvents cMenuItemPaste As MenuItem

    ''' <summary>
    ''' The context menu is created in the constructor and disposed here before the base control.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not (cMenu Is Nothing) Then
            cMenu.Dispose()
            cMenu = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    Public Sub New()
        MyBase.New()
        ' Builds the Copy and Paste menu and attaches it as the context menu of the control.
        cMenu = New ContextMenu
        cMenuItemCopy = New MenuItem
        cMenuItemPaste = New MenuItem
        cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
        cMenuItemCopy.Index = 0
        cMenuItemCopy.Text = "Copy"
        cMenuItemPaste.Index = 1
        cMenuItemPaste.Text = "Paste"
        ContextMenu = cMenu

    End Sub

    Private Sub MsgMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
        ' The shown text is copied, unit text included.
        Clipboard.SetDataObject(CObj(Me.Text))
    End Sub


    Private Sub MsgMenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        Try
            If Me.ReadOnly = False Then
                ' Clipboard data is read as a string. For a read-only control, paste does nothing.
                Dim Dat As String = CType(Clipboard.GetDataObject.GetData("System.String"), String)
                If Base.dpunits IsNot Nothing Then Dat = Replace(Dat, Base.dpunits, "")
                ' When Items is filled, only a value that matches an allowed entry is accepted:
                ' clipboard "7 bar" or "7" with units " bar" is checked as "7 bar", and anything
                ' else is dropped without an error.
                If Items.Count > 0 AndAlso Not Items.Contains(Dat & Base.dpunits) Then Exit Sub
                Base.Value = Dat
                ' The control is repainted before OnValueChange is raised, so handlers see the new
                ' text.
                ReDraw()
                RaiseEvent OnValueChange()
            End If
        Catch ex As Exception
            ' Clipboard and conversion errors are reported through PassError and not thrown.
            RaiseEvent PassError(ex, Me.Name & ".Paste")
        End Try
    End Sub

#End Region

    Private Sub valrevexSpinBoxText_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseDown
        Try
            RemoveHandler TextChanged, AddressOf valrevexTextChanged
            ' An inactive control shows "-" again on each mouse press, without touching
            ' Base.Value.
            If Base.CtrlIsNotActive Then
                SelectedItem = Nothing
                Text = "-"
            End If
            AddHandler TextChanged, AddressOf valrevexTextChanged
        Catch
        End Try
    End Sub

    Private Sub valrevexSpinBoxText_MouseUp(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        Try
            RemoveHandler TextChanged, AddressOf valrevexTextChanged
            ' The same check runs on mouse release, so "-" is shown again after the press
            ' completes.
            If Base.CtrlIsNotActive Then
                SelectedItem = Nothing
                Text = "-"
            End If
            AddHandler TextChanged, AddressOf valrevexTextChanged
        Catch
        End Try
    End Sub

#End Region
    
End Class
