' Two Windows Forms controls bind a single datapoint each through a private valrevexDatapointBase,
' which holds the value, units, group indices and colours, and both forward the datapoint
' interface calls to it. In the text box, Init, RefreshFromArray, SetValue, Undo, Cancel and
' ConfigureDone update Base first and then call ReDraw, which formats Base.Value by FormatToType
' and appends the units. User typing and Paste go the other way, writing into Base.Value and
' raising OnValueChange. The label is display only: it reports ReadOnly access, takes no part in
' configure or undo, and copies Base.Value into its inherited Value with the units as Postfix.
' When Base.Init fails, either control is disabled, and most later interface calls then return at
' once.
Option Strict On
Imports VALREVEX.Service.Data
Imports System.ComponentModel

Partial Public Class valrevexTextBox
    Inherits TextBox
    Implements valrevexCustomControl
    Implements DatapointCustomControl

    ''' <summary>
    ''' Every property and interface member below reads or writes this one helper, so the control
    ''' keeps no datapoint state of its own apart from the format type. The label passes False here
    ''' instead of True.
    ''' </summary>
    Dim Base As New valrevexDatapointBase(Me, True)
    ''' <summary>
    ''' Replaces the default TextBox context menu, so only Copy and Paste are offered.
    ''' </summary>
    Private WithEvents cMenu As New ContextMenu
    Private WithEvents cMenuItemCopy As New MenuItem
    Private WithEvents cMenuItemPaste As New MenuItem

    ''' <summary>
    ''' Chooses how ReDraw renders Base.Value. The field below is never initialised, so a new
    ''' control starts at None (0).
    ''' </summary>
    Public Enum FormatType
        None = 0
        UTCToDate = 1
        UTCToTime = 2
        UTCToDateYYYYMMDD = 3
    End Enum

    ''' <summary>
    ''' FormatToType reads and writes this same field. A change shows only at the next ReDraw,
    ''' because neither setter redraws.
    ''' </summary>
    Public valrevexFormatType As FormatType
    ''' <summary>
    ''' Raised after typing or a paste has written new text into Base.Value.
    ''' </summary>
    Private Event OnValueChange() Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError(ByVal ex As Exception, ByVal text As String) Implements valrevexCustomControl.OnError


    ''' <summary>
    ''' The context menu is built after InitializeComponent and assigned last, so it replaces any
    ''' menu set by the designer code.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'Initialize the form.
        InitializeComponent()

        ' The Index values set next fix the order Copy then Paste within the menu.
        cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
        cMenuItemCopy.Index = 0
        cMenuItemCopy.Text = "Copy"
        cMenuItemPaste.Index = 1
        cMenuItemPaste.Text = "Paste"
        Me.ContextMenu = cMenu

    End Sub

    <category("_VistaNET"), Description("The datapoint name from units.xml this control binds to")> Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal newValue As String)
            Base.dpname = newValue
        End Set
    End Property

    <category("_VistaNET"), DefaultValue(0), Description("The array index of the datapoint this control binds to")> Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.DpArrayIndex = newValue
        End Set
    End Property

    <category("_VistaNET"), DefaultValue(0), Description("The subscription group index for this datapoint")> Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.GroupIndex = newValue
        End Set
    End Property

    <category("_VistaNET"), DefaultValue(0), Description("The datapoint value can be taken only from specified group or from any available")> Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.SpareGroupIndex = newValue
        End Set
    End Property

    <category("_VistaNET"), DefaultValue(0), Description("Format Type ")> Public Property FormatToType() As FormatType
        Get
            FormatToType = valrevexFormatType
        End Get
        Set(ByVal newValue As FormatType)
            valrevexFormatType = newValue
        End Set
    End Property

    ''' <summary>
    ''' The flag lives in Base.CtrlIsNotActive. Setting it also makes the box read-only and redraws
    ''' it as "-".
    ''' </summary>
    <Category("_VistaNET"), Description("Disable the text painting for this control.  Used to disable the control text output.")> _
    Public Property valrevexDisableText() As Boolean
        Get
            valrevexDisableText = Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            Base.CtrlIsNotActive = Value
            ' The Paste item's Enabled state is recalculated only in Init and RefreshFromArray,
            ' not here.
            MyBase.ReadOnly = Base.CtrlIsNotActive
            ReDraw()
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As Array)
        Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    Private ReadOnly Property DatapointCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            DatapointCustomControl_ControlType = DatapointCustomControlTypes.TextBox
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            DatapointCustomControl_GroupIndex = Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            DatapointCustomControl_Access = Base.Access
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property


    ''' <summary>
    ''' BothSides is ignored, and the count comes from Base alone.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        DatapointCustomControl_ConfigureCount = Base.ConfigureCount
    End Function

    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            DatapointCustomControl_UndoCount = Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointCustomControl_DatapointAndArrayIndices = Base.DatapointAndArrayIndices
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = Base.ValueTag(Val)
    End Function

    ''' <summary>
    ''' Obj must be an IUnit. A failed cast throws, is caught below and is reported through
    ''' PassError as "&lt;Name&gt;.Init".
    ''' </summary>
    Private Sub DatapointCustomControl_Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim U As IUnit = CType(Obj, IUnit)
            ' When Base.Init fails, the control is disabled and not drawn. From then on Cancel,
            ' Configure, Undo, RefreshFromArray, ConfigureDone, SetValue and ReDraw all return at
            ' once.
            If Not Base.Init(U, Data) Then
                MyBase.Enabled = False
                Exit Sub
            End If

            ' ReadOnly is read after Base.Init, so Paste follows whatever state the control has at
            ' this point.
            cMenuItemPaste.Enabled = Not Me.ReadOnly

            ReDraw()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub DatapointCustomControl_Cancel() Implements DatapointCustomControl.Cancel
        If MyBase.Enabled = False Then Exit Sub
        Base.Cancel()
        ReDraw()
    End Sub


    ''' <summary>
    ''' A read-only datapoint leaves Values and ArrayIndices as the caller passed them. Nothing is
    ''' redrawn here; the display changes only through ConfigureDone.
    ''' </summary>
    Private Sub DatapointCustomControl_Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        If MyBase.Enabled = False Then Exit Sub
        If Base.IsReadOnly Then Exit Sub
        Base.Configure(Values, ArrayIndices)
    End Sub

    Private Sub DatapointCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        If MyBase.Enabled = False Then Exit Sub
        If Base.IsReadOnly Then Exit Sub
        Base.Undo(Values, ArrayIndices)
        ReDraw()
    End Sub

    ''' <summary>
    ''' A redraw happens only when Base.GetValueFromArray reports a value for this control. The
    ''' Paste item is still refreshed on every call while enabled.
    ''' </summary>
    Private Sub DatapointCustomControl_RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray

        If MyBase.Enabled = False Then Exit Sub

        If Base.GetValueFromArray(Va) Then
            ReDraw()
        End If

        cMenuItemPaste.Enabled = Not Me.ReadOnly

    End Sub

    Private Sub DatapointCustomControl_ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        If MyBase.Enabled = False Then Exit Sub
        Base.ConfigureDone(Result)
        ReDraw()
    End Sub

    ''' <summary>
    ''' Ignored while disabled or read-only. Otherwise Base applies the value and the box redraws at
    ''' once.
    ''' </summary>
    Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        If MyBase.Enabled = False Then Exit Sub
        If Base.IsReadOnly Then Exit Sub
        Base.SetValue(DatapointIndex, ArrayIndex, Value)
        ReDraw()
    End Sub

    ''' <summary>
    ''' The handler is detached while the text is cleared, so the empty string is not written back
    ''' into Base.Value and OnValueChange is not raised.
    ''' </summary>
    Sub Reset()
        Base.Reset()
        RemoveHandler TextChanged, AddressOf valrevexTextChanged
        MyBase.Text = ""
        AddHandler TextChanged, AddressOf valrevexTextChanged
    End Sub

    ''' <summary>
    ''' Same as Reset apart from calling Base.ResetData instead of Base.Reset.
    ''' </summary>
    Sub ResetData()
        Base.ResetData()
        RemoveHandler TextChanged, AddressOf valrevexTextChanged
        MyBase.Text = ""
        AddHandler TextChanged, AddressOf valrevexTextChanged
    End Sub

    ''' <summary>
    ''' Errors anywhere in formatting are swallowed by the outer Try, so a bad value never reaches
    ''' PassError from here.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If MyBase.Enabled = False Then Exit Sub
            ' Detached while Text is set so that showing the value does not run
            ' valrevexTextChanged, which would copy the formatted text, units included, back
            ' into Base.Value and raise OnValueChange. The handler is attached again only at
            ' the end of the Try block.
            RemoveHandler TextChanged, AddressOf valrevexTextChanged

            Base.SetBackAndForeColor()

            ' Disabled text shows only "-", without units.
            If valrevexDisableText Then
                Me.Text = "-"
            Else
                Dim tmp As String = ""

                Select Case valrevexFormatType
                    Case FormatType.UTCToDate
                        Try
                            ' The value goes through Convert.ToDateTime, then ToLocalTime, which
                            ' treats a DateTime of unspecified kind as UTC. It is then shown as
                            ' full month name, two-digit day and four-digit year in the current
                            ' culture. A conversion failure leaves tmp empty.
                            If Base.Value IsNot Nothing OrElse Convert.ToString(Base.Value) <> "" Then
                                tmp = Convert.ToDateTime(Base.Value).ToLocalTime.ToString("MMMM dd, yyyy")
                            End If
                        Catch ex As Exception
                            tmp = ""
                        End Try

                    ' The string form is parsed with DateTime.Parse in the current culture and
                    ' converted to local time. Only its TimeOfDay is shown, in TimeSpan form, for
                    ' example 13:05:07, with a fraction added when the ticks are not whole
                    ' seconds.
                    Case FormatType.UTCToTime
                        Dim dt As DateTime
                        Try
                            If Base.Value IsNot Nothing Then
                                dt = DateTime.Parse(Convert.ToString(Base.Value))
                                tmp = dt.ToLocalTime.TimeOfDay.ToString
                            End If
                        Catch ex As Exception
                            tmp = ""
                        End Try

                    ' The en-US culture keeps the year-month-day digits and separators the same
                    ' whatever the user's culture. The input conversion still uses the current
                    ' culture.
                    Case FormatType.UTCToDateYYYYMMDD
                        Dim dt As DateTime
                        Try
                            If Base.Value IsNot Nothing Then
                                dt = Convert.ToDateTime(Base.Value)
                                tmp = dt.ToLocalTime.ToString("yyyy-MM-dd", _
                                    System.Globalization.CultureInfo.CreateSpecificCulture("en-US"))
                            End If
                        Catch ex As Exception
                            tmp = ""
                        End Try

                    ' Trailing spaces are removed with RTrim, but leading spaces are kept.
                    Case FormatType.None
                        If Base.Value IsNot Nothing Then
                            tmp = RTrim(Base.Value.ToString)
                        End If

                End Select

                ' Both Text assignments happen while the handler is detached. The units are
                ' appended with no separator, and after a failed conversion the box shows only the
                ' units.
                Me.Text = tmp
                If Base.dpunits IsNot Nothing Then
                    Me.Text = Me.Text & Base.dpunits
                End If


            End If
            ' Reached only when the Try block completes without error.
            AddHandler TextChanged, AddressOf valrevexTextChanged
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' "Disabled" replaces Base's help while text is disabled. An empty help string is not raised,
    ''' so the previous help text stays shown.
    ''' </summary>
    Private Sub GetHelp()
        Try
            Dim S As String = ""
            If valrevexDisableText Then
                S = "Disabled"
            Else
                S = Base.GetHelp(Nothing)
            End If

            If S <> "" Then
                RaiseEvent OnHelpDescriptionChange(S)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".GetHelp")
        End Try
    End Sub

    ''' <summary>
    ''' The isMouseOver flag lets valrevexTextChanged refresh the help while the user types with the
    ''' pointer over the box.
    ''' </summary>
    Private Sub valrevexEdit_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseEnter
        Base.isMouseOver = True
        GetHelp()
    End Sub

    ''' <summary>
    ''' An empty string is the clear signal, since GetHelp never raises one. Errors from the
    ''' handlers are ignored.
    ''' </summary>
    Private Sub valrevexEdit_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception
        End Try
        Base.isMouseOver = False
    End Sub

    ''' <summary>
    ''' The comparison uses the trimmed text, but the stored value is untrimmed. With Base.Value
    ''' "12", typing "12 " trims to "12", so nothing is stored and no event is raised. Errors
    ''' surface as help text instead of PassError.
    ''' </summary>
    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.TextChanged
        Try


            If (Base.Value Is Nothing) OrElse (Trim(Me.Text) <> Base.Value.ToString) Then
                Base.Value = Me.Text
                RaiseEvent OnValueChange()
            End If
            If (Base.isMouseOver) Then
                GetHelp()
            End If
        Catch ex As Exception
            RaiseEvent OnHelpDescriptionChange(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' The whole Text is copied, units included, not just the selection.
    ''' </summary>
    Private Sub MenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
        System.Windows.Forms.Clipboard.SetDataObject(Me.Text)
    End Sub

    ''' <summary>
    ''' A paste replaces the entire value instead of inserting at the caret. When the clipboard
    ''' holds no string, GetData gives Nothing, ToString throws, and the error ends in PassError as
    ''' "&lt;Name&gt;.Paste".
    ''' </summary>
    Private Sub MenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        Dim SClip As String
        Try
            If Not Me.ReadOnly Then          'get paste data from clipboard
                SClip = Clipboard.GetDataObject.GetData("System.String").ToString
                ' MaxLength 0 is treated as no limit. With MaxLength 5, a clipboard text of
                ' "abcdefgh" stores "abcde".
                If ((Me.MaxLength = 0) OrElse (SClip.Length <= Me.MaxLength)) Then
                    Base.Value = SClip
                Else
                    Base.Value = SClip.Substring(0, Me.MaxLength)
                End If
                RaiseEvent OnValueChange()
            End If
            ' Runs even when read-only, so the box is redrawn from Base after every paste attempt.
            ReDraw()    'invalidate text box

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Paste")
        End Try
    End Sub

    ''' <summary>
    ''' A read-only datapoint hands focus on to the next tab stop. Nested controls are included and
    ''' the search wraps, so the box cannot be focused by tabbing or clicking.
    ''' </summary>
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        If Base.IsReadOnly Then
            Dim O As Control = Me.TopLevelControl
            O.SelectNextControl(Me, True, True, True, True)
        End If
    End Sub

End Class

''' <summary>
''' Display-only counterpart of the text box, with no editing, context menu or format types.
''' </summary>
Public Class valrevexTextLabel
    Inherits TextLabel
    Implements valrevexCustomControl
    Implements DatapointCustomControl

    Dim Base As New valrevexDatapointBase(Me, False)

    Private Event OnValueChange() Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError(ByVal ex As Exception, ByVal text As String) Implements valrevexCustomControl.OnError

    ''' <summary>
    ''' The reference to Base is dropped on dispose, so any later call that reaches Base will throw.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            Base = Nothing
        End If
        MyBase.Dispose(disposing)
    End Sub

    <category("VistaNET"), System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> Public Property ValrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal newValue As String)
            Base.dpname = newValue
        End Set
    End Property

    <DefaultValue(0), category("VistaNET"), Description("The array index of the datapoint this control binds to")> Public Property ValrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.DpArrayIndex = newValue
        End Set
    End Property

    <category("VistaNET"), DefaultValue(0), Description("The subscription group index for this datapoint")> Public Property ValrevexGroupIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.GroupIndex = newValue
        End Set
    End Property

    <category("VistaNET"), DefaultValue(0), Description("The datapoint value can be taken only from specified group or from any available")> Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal newValue As Integer)
            Base.SpareGroupIndex = newValue
        End Set
    End Property

    Public Sub GetValueArray(ByRef Values As Array)
        Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    Private ReadOnly Property DatapointCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            DatapointCustomControl_ControlType = DatapointCustomControlTypes.Label
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            DatapointCustomControl_GroupIndex = Base.GroupIndex
        End Get
    End Property

    ''' <summary>
    ''' Always reports ReadOnly, whatever access Base holds for the datapoint.
    ''' </summary>
    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            DatapointCustomControl_Access = DatapointAccess.ReadOnly
        End Get
    End Property

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    ''' <summary>
    ''' This value, the zero UndoCount and the Nothing indices below keep the label out of configure
    ''' and undo rounds.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        DatapointCustomControl_ConfigureCount = 0
    End Function

    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            DatapointCustomControl_UndoCount = 0
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            DatapointCustomControl_DatapointAndArrayIndices = Nothing
        End Get
    End Property

    Public Function ValueTag(ByVal Val As Object) As Byte
        ValueTag = Base.ValueTag(Val)
    End Function

    ''' <summary>
    ''' Unlike the text box, this Init goes on after a failed Base.Init. It still sets Postfix and
    ''' calls ReDraw, which then shows the default back colour and no value.
    ''' </summary>
    Private Sub DatapointCustomControl_Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim U As IUnit = CType(Obj, IUnit)
            If Not Base.Init(U, Data) Then
                MyBase.Enabled = False
            End If
            ' The units are kept in Postfix instead of being joined to the value text.
            Postfix = Base.dpunits
            ReDraw()

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".Init")
        End Try
    End Sub

    Private Sub DatapointCustomControl_Cancel() Implements DatapointCustomControl.Cancel
    End Sub

    ''' <summary>
    ''' Both ByRef arrays are cleared, so callers always get Nothing back.
    ''' </summary>
    Private Sub DatapointCustomControl_Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    Private Sub DatapointCustomControl_ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
    End Sub

    Private Sub DatapointCustomControl_Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Values = Nothing
        ArrayIndices = Nothing
    End Sub

    ''' <summary>
    ''' Redraws only when Base finds a value for this control in the array.
    ''' </summary>
    Private Sub DatapointCustomControl_RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        If Me.Enabled = False Then Exit Sub
        If Base.GetValueFromArray(Va) Then
            ReDraw()
        End If
    End Sub

    ''' <summary>
    ''' Writes are ignored, because the label's datapoint is read-only.
    ''' </summary>
    Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
    End Sub

    ''' <summary>
    ''' Reset clears Postfix, but ResetData below keeps it, so the units stay shown after ResetData.
    ''' Both restore the system control colours.
    ''' </summary>
    Public Sub Reset()
        Base.Reset()
        Value = Nothing
        Postfix = Nothing
        MyBase.BackColor = System.Drawing.SystemColors.Control
        MyBase.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

    Public Sub ResetData()
        Base.ResetData()
        Value = Nothing
        MyBase.BackColor = System.Drawing.SystemColors.Control
        MyBase.ForeColor = System.Drawing.SystemColors.ControlText
    End Sub

    ''' <summary>
    ''' Help is built from the current value, whereas the text box passes Nothing. Any error is
    ''' swallowed.
    ''' </summary>
    Private Sub OnBase_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Try
            Base.isMouseOver = True

            RaiseEvent OnHelpDescriptionChange(Base.GetHelp(Base.Value))
        Catch
        End Try
    End Sub

    Private Sub OnBase_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        RaiseEvent OnHelpDescriptionChange("")
        Base.isMouseOver = False
    End Sub

    ''' <summary>
    ''' A disabled label gets Base's default back colour and an empty Value. Otherwise Base sets the
    ''' colours and the value is copied unformatted.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If MyBase.Enabled = False Then
                MyBase.BackColor = Base.BackColorDefault
                Value = Nothing
            Else
                Base.SetBackAndForeColor()
                Value = Base.Value
            End If
        Catch
        End Try
    End Sub

End Class
