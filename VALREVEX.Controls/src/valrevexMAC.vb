' Edits a six-group hexadecimal hardware address that is held as a string in a
' valrevexDatapointBase, with one group per text box from Quad1 to Quad6. The host drives the
' control through its DatapointCustomControl members. Each of those hands the work to Base and
' then calls ReDraw, which splits Base.Value back into the boxes. In the other direction,
' keystrokes are filtered to hex digits, and every text change rebuilds the colon-joined string
' into Base.Value and raises OnValueChange. Init must run first, because a failed Base.Init
' disables the control, and most later calls check Me.Enabled.
Option Strict On
Option Explicit On

Imports VALREVEX.Service.VUC
Imports VALREVEX.Service
Imports VALREVEX.Service.Data

Public Class valrevexMAC
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' Wires the same handlers onto all six boxes. TextChanged is detached and attached again by
    ''' SetMacInTextBoxes, so these AddHandler calls are not the only place that handler is managed.
    ''' </summary>
    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Events für das Datentextfeld festlegen
        AddHandler Me.Quad1.TextChanged, AddressOf valrevexTextChanged
        AddHandler Me.Quad2.TextChanged, AddressOf valrevexTextChanged
        AddHandler Me.Quad3.TextChanged, AddressOf valrevexTextChanged
        AddHandler Me.Quad4.TextChanged, AddressOf valrevexTextChanged
        AddHandler Me.Quad5.TextChanged, AddressOf valrevexTextChanged
        AddHandler Me.Quad6.TextChanged, AddressOf valrevexTextChanged

        ' Enter and DoubleClick share one handler, so tabbing into a box or double-clicking it
        ' selects the whole group and the next digit replaces it.
        AddHandler Me.Quad1.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad2.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad3.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad4.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad5.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad6.Enter, AddressOf valrevexTextBoxEnter

        AddHandler Me.Quad1.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad2.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad3.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad4.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad5.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Me.Quad6.DoubleClick, AddressOf valrevexTextBoxEnter

        ' One KeyPress filter serves every box, so all six accept only hex digits, backspace,
        ' colon and Enter.
        AddHandler Quad1.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad2.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad3.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad4.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad5.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad6.KeyPress, AddressOf valrevexTextBoxKeyPress

        'Create the contextmenu
        cMenu.MenuItems.AddRange(New MenuItem() {Me.cMenuItemPaste})

        'Add the contextmenu to the control and textfield
        cMenuItemPaste.Index = 0
        cMenuItemPaste.Text = "Paste"

        ' A single menu instance is shared by the control and all six boxes. Its Paste item is
        ' enabled or disabled in Init and RefreshFromArray to match Base.IsReadOnly.
        Me.ContextMenu = cMenu

        Quad1.ContextMenu = cMenu
        Quad2.ContextMenu = cMenu
        Quad3.ContextMenu = cMenu
        Quad4.ContextMenu = cMenu
        Quad5.ContextMenu = cMenu
        Quad6.ContextMenu = cMenu

    End Sub
#End Region

    ''' <summary>
    ''' Base holds the value, the edited flag, the undo state and the access state, and nearly every
    ''' property and interface member here forwards to it. The control itself only moves text
    ''' between Base.Value and the boxes.
    ''' </summary>
    Private Base As New valrevexDatapointBase(Me, True)

    ''' <summary>
    ''' Only Init reads this field, copying its inverse into Base.ChangeBackground. A change made
    ''' through valrevexDisableBackColor after Init therefore takes effect only at the next Init.
    ''' </summary>
    Dim m_DisabledColor As Boolean = False

    ''' <summary>
    ''' Used when Quad1 is empty and when Base.Value is "-". Each group is a single zero, so it
    ''' passes IsMacAddress like any other value.
    ''' </summary>
    Private Const m_MACZero As String = "0:0:0:0:0:0"

    Private WithEvents cMenu As New ContextMenu
    Private WithEvents cMenuItemCopy As New MenuItem
    Private WithEvents cMenuItemPaste As New MenuItem

    ' Public Dp Name    
    <System.ComponentModel.Description("The datapoint name from units.xml this control binds to")> _
     <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDpName() As String
        Get
            valrevexDpName = Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property

    ' Public Array Index
    <System.ComponentModel.Description("The array index of the datapoint this control binds to")> _
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexDpArrayIndex() As Integer
        Get
            valrevexDpArrayIndex = Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property

    ' Public group index (ability to set it at designtime)
    <System.ComponentModel.Description("The subscription group index for this datapoint")> _
    <System.ComponentModel.Category("_VistaNET")> _
    <System.ComponentModel.DefaultValue(0)> _
    Public Property valrevexGrpIndex() As Integer
        Get
            valrevexGrpIndex = Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    <System.ComponentModel.Description("The datapoint value can be taken only from specified group or from any available")> _
   <System.ComponentModel.Category("_VistaNET")> _
   <System.ComponentModel.DefaultValue(0)> _
   Public Property valrevexSpareGroupIndex() As Integer
        Get
            valrevexSpareGroupIndex = Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <System.ComponentModel.Description("Disable the backcolor painting for status attributes")> _
    <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableBackColor() As Boolean
        Get
            Return m_DisabledColor
        End Get
        Set(ByVal Value As Boolean)

            ' Only the field changes here: nothing is redrawn and Base is not told (see
            ' m_DisabledColor).
            m_DisabledColor = Value
        End Set
    End Property

    <System.ComponentModel.Description("Disable the text painting for this control.  Used to disable the control text output.")> _
      <System.ComponentModel.DefaultValue(False)> _
         <System.ComponentModel.Category("_VistaNET")> _
    Public Property valrevexDisableText() As Boolean
        Get
            ' The "disable text" flag is Base.CtrlIsNotActive itself, so this property and the
            ' base can never disagree.
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            'Just something changed?
            If Base.CtrlIsNotActive <> Value Then
                ' Setting the flag disables the boxes, and ReDraw's inactive branch blanks them.
                ' Clearing it enables the boxes again, and ReDraw then shows the value, or
                ' disables the boxes once more if Base.Value is Nothing.
                Base.CtrlIsNotActive = Value
                Me.EnabledTextBoxes = Not Value
                ReDraw()
            End If
        End Set
    End Property
    Public Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    ''' <summary>
    ''' Raised only from valrevexTextChanged and the Paste handler, so it marks user edits. Values
    ''' pushed in by the host through SetValue, RefreshFromArray or Undo never raise it, because
    ''' ReDraw writes the boxes with TextChanged detached.
    ''' </summary>
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Private ReadOnly Property valrevexCustomControl_ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexMAC
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return Base.Access
        End Get
    End Property

    ''' <summary>
    ''' BothSides is not passed on; the count comes from Base alone.
    ''' </summary>
    Private Function DatapointCustomControl_ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    Private ReadOnly Property DatapointCustomControl_DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property

    Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function

    ''' <summary>
    ''' Obj must be an IUnit. Any other object makes CType throw, and that error goes out through
    ''' PassError without disabling the control.
    ''' </summary>
    Private Sub valrevexCustomControl_Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Dim myUnit As IUnit

        Try
            myUnit = CType(Obj, IUnit)
            'Since now myunit is set as the base's unit that will catch the dp and ev the CtrlIsNotActive prop

            'Initialize the datapoint base class
            If Not Base.Init(myUnit, Data) Then
                'Init error so disable this control as no operation was successfull
                Me.Enabled = False
                ' Leaving Enabled False switches the control off: Cancel, Configure,
                ' ConfigureDone, Undo, RefreshFromArray, SetValue and ReDraw all test Me.Enabled
                ' first, and Init never sets it back to True.
                Exit Sub
            End If

            'Check if the color changing should stay disabled
            Base.ChangeBackground = Not (m_DisabledColor)
            ' The Paste item follows the access rights Base.Init has just established.
            cMenuItemPaste.Enabled = Not (Me.Base.IsReadOnly)
            'update it
            ReDraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    ''' <summary>
    ''' Restores the value through Base.Cancel and then redraws. Exceptions are swallowed, so if
    ''' Base.Cancel throws, ReDraw is skipped and the boxes keep their text.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                'Reinit values
                Base.Cancel()
                'update it
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' A disabled or read-only control adds nothing to Values and ArrayIndices. BothSides
            ' is not used.
            If Me.Enabled AndAlso Not (Me.Base.IsReadOnly) Then
                'Configure datapoint
                Base.Configure(Values, ArrayIndices)
            End If
        Catch
        End Try
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                ' Base decides the outcome of the write; the redraw afterwards lets the shown
                ' value and the edited colour follow that decision.
                Base.ConfigureDone(Result)
                'Update it
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled Then
                ' Base fills Values and ArrayIndices for the undo; the redraw then shows the
                ' restored value.
                Base.Undo(Values, ArrayIndices)
                'Update it
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled AndAlso Va IsNot Nothing Then
                ' Redraws only when GetValueFromArray reports True. The Paste item is still
                ' refreshed on every call, so it follows Base.IsReadOnly even when the value is
                ' unchanged.
                If Base.GetValueFromArray(Va) Then
                    'Update it
                    ReDraw()
                End If
                cMenuItemPaste.Enabled = Not (Me.Base.IsReadOnly)
            End If
        Catch
        End Try

    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        ' Host writes are ignored when the control is disabled or read-only, and they never raise
        ' OnValueChange.
        If Me.Enabled AndAlso Not (Me.Base.IsReadOnly) Then
            Try
                'in order to avoid unnecessary screen updates we must check if the value really has changed!
                If Base.Value Is Nothing OrElse Base.Value.ToString <> Value.ToString Then
                    Base.SetValue(DatapointIndex, ArrayIndex, Value)
                    'Update it
                    ReDraw()
                End If
            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Reset and ResetData both call Base.Reset and neither redraws, so the boxes keep their old
    ''' text until the next ReDraw.
    ''' </summary>
    Public Sub Reset()
        Try
            'Reinit values
            Base.Reset()
        Catch
        End Try
    End Sub

    Public Sub ResetData()
        Try
            'Reinit values
            Base.Reset()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Quad1 stands for all six boxes. The getter reads only Quad1, and the setter does nothing
    ''' when Quad1 already has the wanted state, so the six boxes must always be switched together
    ''' through this property.
    ''' </summary>
    Private Property EnabledTextBoxes() As Boolean
        Get
            Return Me.Quad1.Enabled
        End Get
        Set(ByVal value As Boolean)
            If Me.Quad1.Enabled <> value Then
                Me.Quad1.Enabled = value
                Me.Quad2.Enabled = value
                Me.Quad3.Enabled = value
                Me.Quad4.Enabled = value
                Me.Quad5.Enabled = value
                Me.Quad6.Enabled = value
            End If

        End Set
    End Property

    ''' <summary>
    ''' Builds the stored string by uppercasing the boxes and joining them with colons, e.g. "a",
    ''' "b", "c", "1", "2", "3" becomes "A:B:C:1:2:3". An empty Quad1 alone yields m_MACZero
    ''' whatever the other boxes hold, and any exception yields "".
    ''' </summary>
    Private Function GetMacFromTextBoxes() As String
        Try
            ' Toelle kontrolle: Sind ueberhaupt daten drinne ?
            If Quad1.Text = "" Then Return m_MACZero
            'Teil1 zulesen
            Dim sMAC As String = ""

            'alle Datenwerte aus den Textfeldern holen
            sMAC = Quad1.Text.ToUpper + ":"
            sMAC += Quad2.Text.ToUpper + ":"
            sMAC += Quad3.Text.ToUpper + ":"
            sMAC += Quad4.Text.ToUpper + ":"
            sMAC += Quad5.Text.ToUpper + ":"
            sMAC += Quad6.Text.ToUpper
            Return sMAC
        Catch
        End Try
        Return ""
    End Function

    ''' <summary>
    ''' Splits MAC on colons into six groups and parses each as hex through the "&amp;H" prefix. It
    ''' returns True only if all six groups fall in 0 to 255. The caller must allocate sQuad with at
    ''' least six slots; sQuad is filled group by group, so it can be partly written even when the
    ''' result is False. More than five colons overrun l_Quads and end in the Catch.
    ''' </summary>
    Private Function IsMacAddress(ByVal MAC As String, ByRef sQuad As String()) As Boolean
        'SQuad darf nicht NULL sein!!!!
        Dim l_Ret As Boolean = True

        Try
            Dim l_Quads(5) As String
            l_Quads(0) = ""
            Dim y As Integer = 0
            For i As Integer = 1 To MAC.Length
                If Mid(MAC, i, 1) = ":" Then
                    'Nextquad
                    y += 1
                    l_Quads(y) = ""
                Else
                    'Add another character to the quad
                    l_Quads(y) += Mid(MAC, i, 1)
                End If
            Next
            ' Nun testen ob jedes Quad auch Zahlen sind
            For x As Integer = 0 To 5
                ' For example, "1FF" gives 511, so the result becomes False, but the loop goes on
                ' and still copies later valid groups. Text that is not hex makes CInt throw,
                ' which ends in the Catch.
                Dim iTest As Integer = CInt("&H" & l_Quads(x))
                If iTest < 0 Or iTest > 255 Then
                    l_Ret = False
                Else
                    'Assing the quad to the output variable
                    sQuad(x) = l_Quads(x)
                End If
            Next
        Catch
            l_Ret = False
        End Try
        Return l_Ret
    End Function

    ''' <summary>
    ''' Checks in this order: read-only or inactive gives Control, edited gives Wheat, status
    ''' colours come from Base, and otherwise boxes get Window and labels get Control. isLabel
    ''' matters only in the last case, so an edited control is Wheat throughout.
    ''' </summary>
    Private Function GetBackColor(Optional ByVal isLabel As Boolean = False) As System.Drawing.Color
        Try
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Return SystemColors.Control
            Else
                If Me.IsEdited Then
                    Return Color.Wheat
                ElseIf Base.DpHasStatusColors Then
                    Return CType(Base.GetStatusBackColor, System.Drawing.Color)

                Else
                    If isLabel Then
                        Return SystemColors.Control
                    Else
                        Return SystemColors.Window
                    End If

                End If
            End If
        Catch
            Return SystemColors.Control
        End Try
    End Function

    ''' <summary>
    ''' Applies the same first rule as GetBackColor, with no edited or status colours.
    ''' </summary>
    Private Function GetCheckBoxBackColor() As System.Drawing.Color
        Try
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Return SystemColors.Control
            Else
                Return SystemColors.Window
            End If
        Catch
            Return SystemColors.Control
        End Try
    End Function

    ''' <summary>
    ''' Does nothing on a disabled control. An inactive control gets blank boxes. A Nothing value
    ''' also gets blank boxes, which are disabled. "-" shows zeros. Any other value is shown only if
    ''' IsMacAddress accepts it; otherwise the boxes stay blank. The colours are refreshed last in
    ''' every enabled case.
    ''' </summary>
    Private Sub ReDraw()
        Try
            If Me.Enabled Then
                If Base.CtrlIsNotActive Then
                    SetMacInTextBoxes()
                Else
                    If Base.Value Is Nothing Then
                        'Show zeros
                        Me.EnabledTextBoxes = False
                        SetMacInTextBoxes()
                    Else
                        Me.EnabledTextBoxes = True
                        Dim ActValue As String = Base.Value.ToString
                        If ActValue = "-" Then
                            SetMacInTextBoxes(m_MACZero)
                        Else
                            SetMacInTextBoxes(ActValue)
                        End If
                    End If
                End If
                UpdateTextBoxesBackColor()
            End If

        Catch
        End Try

    End Sub

    Private Sub valrevexTextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            Dim TextBox As TextBox
            Dim bNext As Boolean

            TextBox = CType(sender, TextBox)
            bNext = False

            ' Val reads decimal digits from the start and stops at the first other character, so
            ' "A5" counts as 0 and "12" as 12. Only a digit run above 255, e.g. "300", is replaced
            ' by "FF". Setting Text raises TextChanged again, so a nested call handles "FF" before
            ' this one continues.
            If Val(TextBox.Text) > 255 Then
                'Wenn wert größer als 255 Auto auf MAX setzen
                TextBox.Text = "FF"
                'Ist die textbox voll?
                bNext = True
            End If

            ' Two characters complete a group, so focus moves to the next box. From Quad6,
            ' SelectNextTextBox does nothing.
            If TextBox.Text.Length = 2 Then
                'Setzt den Cursor in die nächste Textbox
                'Es soll sich bewegt werden
                SelectNextTextBox(TextBox.Name)
                bNext = True
            Else
                ' Clearing a box puts "0" back and selects it, so no group stays empty. The nested
                ' TextChanged for "0" stores the value, and this outer call does not store it
                ' again.
                If TextBox.Text.Length > 0 Then
                    bNext = True

                Else
                    'Auto auf ZERO setzen
                    TextBox.Text = "0"

                    ' Und Markieren
                    TextBox.SelectAll()
                End If
            End If
            ' Every accepted change rebuilds Base.Value from all six boxes, not just this group,
            ' and raises OnValueChange. A read-only control refreshes its colours but never
            ' stores.
            If bNext AndAlso Not (Me.Base.IsReadOnly) Then
                Base.Value = GetMacFromTextBoxes
                RaiseEvent OnValueChange()
            End If
            ' Runs after the store, so the Wheat edited colour appears as soon as the first
            ' character changes.
            UpdateTextBoxesBackColor()
        Catch
        End Try
    End Sub

    Private Sub MenuItemPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        Dim bNext As Boolean
        Try

            If Not (Me.Base.IsReadOnly) Then
                Dim odatenobjekt As System.Windows.Forms.IDataObject = System.Windows.Forms.Clipboard.GetDataObject
                ' GetData returns Nothing when the clipboard holds no string. ToString then
                ' throws, and the error goes out through PassError.
                Dim str As String = odatenobjekt.GetData("System.String").ToString

                ' Testen ob wirklich eine MAC - Adresse in der Zwischenablage ist
                ' Pruefen ob das Format stimmt !
                bNext = True
                ' Splits the text the same way as IsMacAddress. Here all six groups are preset to
                ' "", so a missing group fails the empty test instead of throwing. More than five
                ' colons still overrun sQuads and raise PassError.
                Dim sQuads(5) As String
                sQuads(0) = ""
                sQuads(1) = ""
                sQuads(2) = ""
                sQuads(3) = ""
                sQuads(4) = ""
                sQuads(5) = ""
                Dim y As Integer = 0
                For i As Integer = 1 To str.Length
                    If Mid(str, i, 1) = ":" Then
                        'Nextquad
                        y += 1
                        sQuads(y) = ""
                    Else
                        'Add another character to the quad
                        sQuads(y) += Mid(str, i, 1)
                    End If
                Next
                ' Checks group by group and stops at the first group that is empty or out of
                ' range; e.g. "01:02:03:04:05" fails at the sixth group. bNext stays True only if
                ' all six groups pass.
                For x As Integer = 0 To 5
                    ' Es muss mindestens ein Quad drin sein !!!!
                    bNext = (sQuads(x) <> "")
                    If bNext Then
                        Dim iTest As Integer = CInt("&H" & sQuads(x))
                        If iTest < 0 Or iTest > 255 Then
                            bNext = False
                        End If
                    End If
                    If Not bNext Then Exit For
                Next
                If bNext Then
                    ' The clipboard text is stored as it is, keeping lowercase letters, whereas
                    ' typed values are uppercased by GetMacFromTextBoxes.
                    Base.Value = str
                End If
            End If
            ' Runs after every outcome, including read-only controls and rejected pastes, so the
            ' boxes always end up showing Base.Value. On a read-only control bNext keeps its
            ' default False, so no event is raised.
            ReDraw()
            If bNext Then RaiseEvent OnValueChange()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Paste")
        End Try
    End Sub

    Private Sub SetMacInTextBoxes(Optional ByVal MAC As String = Nothing)
        ' The TextChanged handlers are detached while the boxes are written. Otherwise
        ' valrevexTextChanged would store each half-filled state in Base.Value, raise
        ' OnValueChange, and put a 0 into every box that was just emptied. They are attached again
        ' at the end.
        Try
            'Eventhandler
            RemoveHandler Me.Quad1.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Me.Quad2.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Me.Quad3.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Me.Quad4.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Me.Quad5.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Me.Quad6.TextChanged, AddressOf valrevexTextChanged


            ' All six boxes are cleared first, so a MAC that is Nothing, empty or rejected by
            ' IsMacAddress leaves every box blank.
            Me.Quad1.Text = ""
            Me.Quad2.Text = ""
            Me.Quad3.Text = ""
            Me.Quad4.Text = ""
            Me.Quad5.Text = ""
            Me.Quad6.Text = ""
            If MAC IsNot Nothing AndAlso MAC <> "" Then
                'Display the current macaddress
                Dim l_Quads(5) As String
                ' IsMacAddress may fill l_Quads even when it fails, so the boxes take its groups
                ' only when it returns True.
                If IsMacAddress(MAC, l_Quads) Then
                    Me.Quad1.Text = l_Quads(0)
                    Me.Quad2.Text = l_Quads(1)
                    Me.Quad3.Text = l_Quads(2)
                    Me.Quad4.Text = l_Quads(3)
                    Me.Quad5.Text = l_Quads(4)
                    Me.Quad6.Text = l_Quads(5)
                End If
            End If

            AddHandler Me.Quad1.TextChanged, AddressOf valrevexTextChanged
            AddHandler Me.Quad2.TextChanged, AddressOf valrevexTextChanged
            AddHandler Me.Quad3.TextChanged, AddressOf valrevexTextChanged
            AddHandler Me.Quad4.TextChanged, AddressOf valrevexTextChanged
            AddHandler Me.Quad5.TextChanged, AddressOf valrevexTextChanged
            AddHandler Me.Quad6.TextChanged, AddressOf valrevexTextChanged

        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The boxes get the box colour, while the five labels and the control's own background get the
    ''' label colour. In the plain state this gives white boxes on a grey frame.
    ''' </summary>
    Private Sub UpdateTextBoxesBackColor()
        Try
            Dim lBack As Color

            'Textboxen
            lBack = Me.GetBackColor(False)
            Me.Quad1.BackColor = lBack
            Me.Quad2.BackColor = lBack
            Me.Quad3.BackColor = lBack
            Me.Quad4.BackColor = lBack
            Me.Quad5.BackColor = lBack
            Me.Quad6.BackColor = lBack

            'Labels
            lBack = Me.GetBackColor(True)
            Me.Label1.BackColor = lBack
            Me.Label2.BackColor = lBack
            Me.Label3.BackColor = lBack
            Me.Label4.BackColor = lBack
            Me.Label5.BackColor = lBack
            Me.BackColor = lBack
            lBack = Nothing
        Catch
        End Try
    End Sub

    Private Sub valrevexTextBoxKeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' A colon or Enter moves to the next box and is not typed. Any other key gets through
            ' only if it is 0 to 9, A to F, a to f or backspace. Lowercase is kept here and
            ' uppercased only when GetMacFromTextBoxes builds the value.
            If e.KeyChar = ":" Or e.KeyChar = ControlChars.Cr Then
                'Enter oder ":" wird unterdrueckt
                Dim Textbox As TextBox
                Textbox = CType(sender, TextBox)
                SelectNextTextBox(Textbox.Name)
                e.Handled = True
            ElseIf (e.KeyChar < "0" Or e.KeyChar > "9") AndAlso (e.KeyChar < "A" Or e.KeyChar > "F") AndAlso (e.KeyChar < "a" Or e.KeyChar > "f") AndAlso e.KeyChar <> CChar(vbBack) Then
                'Only hex chars are allowed
                e.Handled = True
            End If
        Catch
        End Try
    End Sub

    Private Sub valrevexTextBoxEnter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Try
            'KeyPress ist etwas ungünstig
            Dim Textbox As TextBox
            Textbox = CType(sender, TextBox)
            ' Selecting everything means the next typed digit replaces the group, so editing a
            ' group never goes past two characters by appending.
            Textbox.SelectAll()
        Catch
        End Try
    End Sub

    Private Sub SelectNextTextBox(ByVal myTextBoxName As String)
        Try
            ' Matches by control name, so a renamed box loses its automatic jump. Quad6 has no
            ' case, so focus stays on it.
            Select Case myTextBoxName
                Case "Quad1"
                    ' die 2. QuadText markieren
                    Quad2.Focus()
                    Quad2.SelectAll()
                Case "Quad2"
                    ' die 3. QuadText markieren
                    Quad3.Focus()
                    Quad3.SelectAll()
                Case "Quad3"
                    ' die 4. QuadText markieren
                    Quad4.Focus()
                    Quad4.SelectAll()
                Case "Quad4"
                    ' die 5. QuadText markieren
                    Quad5.Focus()
                    Quad5.SelectAll()
                Case "Quad5"
                    ' die 6. QuadText markieren
                    Quad6.Focus()
                    Quad6.SelectAll()
            End Select
        Catch
        End Try
    End Sub

    Private Sub valrevexMacAddressMouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, Quad4.MouseEnter, Quad3.MouseEnter, Quad2.MouseEnter, Quad1.MouseEnter, Label3.MouseEnter, Label2.MouseEnter, Label1.MouseEnter, Label4.MouseEnter, Quad5.MouseEnter, Label5.MouseEnter, Quad6.MouseEnter
        Try
            ' Help is shown when the pointer enters any box, any label or the control itself.
            ' MouseLeave is handled only on the control, where it clears the help with "".
            Base.isMouseOver = True
            GetHelp()
        Catch
        End Try
    End Sub

    Private Sub valrevexMacAddressMouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave

        Try
            ' dieses Ereignis bereinigt die Helpbox bei verlassen des Steuerelementes durch die Maus
            Base.isMouseOver = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try

    End Sub

    Private Sub GetHelp()
        Dim sHelp As String
        Try
            If Me.valrevexDisableText Then
                sHelp = "Disabled"
            Else
                sHelp = Base.GetHelp(Base.Value)
            End If
            ' An empty help text is not raised, so the previous description stays in place. Errors
            ' go out through PassError.
            If sHelp <> "" Then RaiseEvent OnHelpDescriptionChange(sHelp)
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
        MyBase.OnGotFocus(e)
        Try
            ' A read-only control passes focus to the next control in the top-level window's tab
            ' order, so keyboard navigation skips it. MyBase.OnGotFocus runs first, so GotFocus
            ' subscribers still see the focus arrive.
            If Me.Base.IsReadOnly Then
                Me.TopLevelControl.SelectNextControl(Me, True, True, True, True)
            End If
        Catch
        End Try
    End Sub

End Class
