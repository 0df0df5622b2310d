Option Explicit On

Imports System.ComponentModel
Imports System.IO
Imports valrevexObjects
Imports Defs
Imports VALREVEX.Service.Extensions

<CLSCompliant(False)> Partial Public Class valrevexComboBox
    Inherits System.Windows.Forms.ComboBox
    Implements DatapointCustomControl

    ''' <summary>
    ''' Raised after a user selection, and after SetValue when the control is edited.
    ''' </summary>
    Public Delegate Sub OnCbValueChangedEventHandler(ByVal cb As valrevexComboBox)
    Public Event OnCbValueChanged As OnCbValueChangedEventHandler

    ''' <summary>
    ''' Raised only from SetValue when the control is edited, never from the Paste menu item.
    ''' </summary>
    Public Delegate Sub OnCbValuePastedEventHandler(ByVal cb As valrevexComboBox)
    Public Event OnCbValuePasted As OnCbValuePastedEventHandler

    Private Base As New valrevexDatapointBase(Me, True)
    Private m_dpmax As Integer
    Private m_dpmin As Integer
    Private m_dpfilltype As Integer
    Private m_dpadditionalvalue As String
    Private WithEvents cMenu As New Windows.Forms.ContextMenu
    Private WithEvents cMenuItemCopy As New Windows.Forms.MenuItem
    Private WithEvents cMenuItemPaste As New Windows.Forms.MenuItem

    Public valrevexFormatType As FormatType = FormatType.None

    ' Keeps an array of available values. This array is filled with the allowed values, when combo box is built for the first time.
    Private m_cbValuesArray As IList(Of String)

    Public Enum DpFillType
        FromAllowedValues = 0
        FromMinToMax = 1
        FromAllowedValuesWithTag = 2
    End Enum

    Public Enum FormatType
        None = 0
        PadWithZero = 1
    End Enum

    Private m_ValueToRemInNms As String = ""
    ''' <summary>
    ''' This is write-only and is read during the next Init fill and by ReDraw. Reset sets it
    ''' back to "".
    ''' </summary>
    Public WriteOnly Property ValueToRemoveInNms() As String
        Set(ByVal Value As String)
            If m_ValueToRemInNms <> Value Then
                m_ValueToRemInNms = Value
            End If
        End Set
    End Property
    ' indicates whether the combobox is local or proxy
    Private m_Local As Boolean = False
    ' control event, raised when the control value changes and 
    ' must be passed up to the screen
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows.Forms Form Designer.
        InitializeComponent()
        ' set this control as a simple, 
        ' this results control does not have an edit box
        Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        ' initialize context menu
        ' Initialize MenuItems for the ContextMenu.  MenuItems has an AddRange() 
        ' (similar to a ListBox or CheckedListBox) that allows you to specify an 
        ' array of your MenuItems to be loaded. 
        cMenu.MenuItems.AddRange(New MenuItem() {cMenuItemCopy, cMenuItemPaste})
        ' Copy comes first and Paste second in the context menu.
        cMenuItemCopy.Index = 0
        cMenuItemCopy.Text = "Copy"
        cMenuItemPaste.Index = 1
        cMenuItemPaste.Text = "Paste"

        Me.ContextMenu = cMenu

    End Sub

#Region "Public Properties"

    <Category("_VistaNET"), Description("The datapoint name from units.xml this control binds to")> Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The array index of the datapoint this control binds to"), DefaultValue(0)> Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The subscription group index for this datapoint"), DefaultValue(0)> Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The datapoint maximum allowed value - set at design time")> Public Property valrevexDpMax() As Integer
        Get
            Return m_dpmax
        End Get
        Set(ByVal Value As Integer)
            m_dpmax = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The datapoint minimum allowed value - set at design time")> Public Property valrevexDpMin() As Integer
        Get
            Return m_dpmin
        End Get
        Set(ByVal Value As Integer)
            m_dpmin = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The datapoint fill type: 0 - fill allowed values, 1 - fill specified by dpmin and dpmax range, 2etc. - reserved for future  This value set at design time"), DefaultValue(0)> Public Property valrevexDpFillType() As Integer
        Get
            Return m_dpfilltype
        End Get
        Set(ByVal Value As Integer)
            m_dpfilltype = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The datapoint additional value to show in combobox choices - set at design time")> Public Property valrevexDpAdditionalValue() As String
        Get
            Return m_dpadditionalvalue
        End Get
        Set(ByVal Value As String)
            m_dpadditionalvalue = Value
        End Set
    End Property
    <Category("_VistaNET"), Description("The datapoint value can be taken only from specified group or from any available"), DefaultValue(0)> Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET")> Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' The style and text change immediately, not only at the next Init.
            Base.CtrlIsNotActive = Value
            SetComboBoxStyle(Value)
            ReDraw()
        End Set
    End Property

    <Category("_VistaNET"), Description("Format Type "), DefaultValue("None")> Public Property FormatToType() As FormatType
        Get
            FormatToType = valrevexFormatType
        End Get
        Set(ByVal Value As FormatType)
            valrevexFormatType = Value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' The arrays are passed straight to Base, which may replace them.
    ''' </summary>
    Public Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub
    Public Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    ''' <summary>
    ''' Always ComboBox.
    ''' </summary>
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.ComboBox
        End Get
    End Property

    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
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
    ''' BothSides is ignored, and the count comes from Base alone.
    ''' </summary>
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    ''' <summary>
    ''' Nothing means no filter on the allowed values.
    ''' </summary>
    Public Property ValuesToKeep As IList(Of String) = Nothing

    ''' <summary>
    ''' Nothing means no value is discarded.
    ''' </summary>
    Public Property ValuesToDiscard As IList(Of String) = Nothing

    Private Function ValueAllowed(val As String) As Boolean
        ' Nothing in either list means no filtering. Discard wins over keep. A keep list that
        ' is set acts as a whitelist, so an empty keep list rejects every value. Changes apply
        ' at the next Init.
        If (ValuesToDiscard IsNot Nothing AndAlso ValuesToDiscard.Contains(val)) OrElse (ValuesToKeep IsNot Nothing AndAlso Not ValuesToKeep.Contains(val)) Then
            Return False
        End If
        Return True
    End Function

    Public Function ValueTag(ByVal Val As Object) As Byte
        If Base.dpunits IsNot Nothing AndAlso Base.dpunits <> "" Then
            ' Units are stripped before the lookup because item text carries them. Replace
            ' removes every occurrence, not only a trailing one.
            ValueTag = Base.ValueTag(Convert.ToString(Val).Replace(Base.dpunits, ""))
        Else
            ValueTag = Base.ValueTag(Val)
        End If
    End Function

    ' This method initializes object in VISTA.Design or the one in Initializer ()
    Private Sub Init(ByVal Obj As Object, ByVal Data As Array) Implements valrevexCustomControl.Init
        Try
            Dim dpobj As Global.VALREVEX.Service.Data.IUnit
            Dim i As Integer
            Dim allowedValue As String

            ' Obj is converted to IUnit here. Any other type throws, and the Catch below
            ' reports the error and clears the text.
            dpobj = Obj

            ' For each initialization we will rebuild our combo box, so clear existing items
            Me.Items.Clear()

            ' If Base.Init rejects the datapoint, the control is left greyed, empty, simple
            ' style and disabled. Items were already cleared above.
            If Not Base.Init(dpobj, Data) Then
                Me.BackColor = Base.GetDisabledBackColor
                Me.Text = ""
                SetComboBoxStyle(True)
                Me.Enabled = False
                Exit Sub
            End If

            ' Items are filled only for an enabled, writable control. A read-only control
            ' keeps an empty list and just shows its value.
            If Me.Enabled AndAlso Not Base.IsReadOnly Then

                ' Whether the instance is local is read again on every Init and decides
                ' whether the ValueToRemoveInNms entry is listed.
                m_Local = dpobj.IsLocal()

                ' Let's get the string units for this datapoint, we will append to the value in the combobox choice
                Dim units As String = ""
                If Not Base.dpunits Is Nothing Then
                    units = Base.dpunits
                End If

                Dim objVal As String
                Dim objValInt As Integer

                ' Fill type FromAllowedValuesWithTag, and any other value, adds no items.
                Select Case m_dpfilltype
                    Case DpFillType.FromAllowedValues
                        If Base.Datapoint IsNot Nothing Then
                            m_cbValuesArray = Base.Datapoint.AllowedValues
                            ' If we don't have a set of values for our combo box, then get them
                            If Not m_cbValuesArray Is Nothing Then
                                For i = 0 To m_cbValuesArray.Count - 1
                                    allowedValue = m_cbValuesArray(i)

                                    If ValueAllowed(allowedValue) Then
                                        ' Load our combo box with the standard VISTA datapoint values
                                        objVal = allowedValue

                                        Select Case objVal
                                            ' Status words are listed without units because
                                            ' ReDraw shows them bare, so the shown text still
                                            ' matches an item.
                                            Case "-", "Disabled", "Unknown", "Invalid"
                                                Me.Items.Add(allowedValue)
                                            ' Empty and single-space values are never listed.
                                            Case ""
                                                ' no-op, do not add to the list
                                            Case " "
                                                ' no-op 
                                            Case Else
                                                ' The value named by ValueToRemoveInNms is listed
                                                ' only on a local instance, and only when that value
                                                ' is not blank. It is listed without units, which
                                                ' matches ReDraw showing it bare. ValueToRemoveInNms
                                                ' must therefore be set before Init for it to affect
                                                ' the list.
                                                If objVal = m_ValueToRemInNms Then
                                                    ' if the value in NMS matches, check whether this instance is local or proxy
                                                    ' if local, add. if proxy (i.e. not local) - do not add
                                                    If m_Local Then
                                                        ' if trying to Add the remote control then check if it is running on server-side
                                                        If Trim(m_ValueToRemInNms) <> "" Then
                                                            Me.Items.Add(allowedValue)
                                                        End If
                                                    End If
                                                Else
                                                    ' Ordinary values are listed as value & units, for
                                                    ' example "10" with units "s" gives "10s". SetValue
                                                    ' and ReDraw build the same text, so the lookups by
                                                    ' exact item text depend on this format.
                                                    Me.Items.Add(allowedValue & units)
                                                End If
                                        End Select
                                    End If
                                Next
                            End If
                        End If
                    Case DpFillType.FromMinToMax
                        ' the start value of the combobox.  Will be dpmin value if in the units.xml
                        ' or value of the edit box at run-time
                        If m_dpadditionalvalue <> "" Then
                            Me.Items.Add(m_dpadditionalvalue)
                        End If
                        ' load the combo boxes values
                        Select Case FormatToType
                            Case FormatType.PadWithZero
                                ' The range is inclusive. For example min 0 and max 12 give 13
                                ' items, "00" to "12" with units appended. ToString("00") pads
                                ' to at least two digits, so 100 stays "100" and -5 becomes
                                ' "-05". If min is greater than max, no numbers are added.
                                For objValInt = m_dpmin To m_dpmax
                                    Me.Items.Add(objValInt.ToString("00") & units)
                                Next
                            Case Else
                                For objValInt = m_dpmin To m_dpmax
                                    Me.Items.Add(objValInt & units)
                                Next
                        End Select
                End Select
            End If

            ' The text is redrawn after the list is rebuilt so it reflects the current value.
            ReDraw()

        Catch ex As Exception
            ' Items added before the failure stay in the list.
            Me.Text = ""
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try

    End Sub


    ''' <summary>
    ''' Exceptions are swallowed here, and the value is redrawn only for an enabled control.
    ''' </summary>
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                Base.Cancel()
                ReDraw()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' A disabled or read-only control contributes nothing to the configure arrays.
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' A disabled or read-only control leaves the arrays untouched and is not redrawn.
    ''' </summary>
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Undo(Values, ArrayIndices)
                ReDraw()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' A Nothing array is ignored. The control redraws only when Base reports that it
            ' took a value from the array.
            If Me.Enabled AndAlso Not Va Is Nothing AndAlso Base.GetValueFromArray(Va) Then
                ReDraw()
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' The result reaches Base only while the control is enabled.
    ''' </summary>
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)
                ReDraw()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ' the set value command sets the value provided if the value is contained
    ' in the combo box, the combo box control will still do a local configure
    ' so that the value is not incorrectly displayed.  Also note that the value
    ' sent to the set value method will include the units.
    Private Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        Try

            ' make sure the control is enabled
            If Me.Enabled And (Not Value Is Nothing) Then
                ' Not readonly, or if the text is being forced by a definition in the xml
                If Not Base.IsReadOnly Then

                    ' Value arrives without units and they are appended here before the exact,
                    ' case-sensitive match against item text. Items stored without units, such
                    ' as status words, cannot match here when the units are non-empty.
                    Dim s As String = Value.ToString
                    If Not Base.dpunits Is Nothing AndAlso Base.dpunits <> "" Then
                        s = s & Base.dpunits
                    End If

                    Dim containedInCB As Boolean = False

                    Dim i As Integer
                    For i = 0 To Items.Count - 1
                        If Items(i).ToString = s Then
                            Base.Value = s
                            containedInCB = True
                            Exit For
                        End If
                    Next

                    ' A value that is not one of the items is ignored. No value is stored and
                    ' OnValueChange is not raised.
                    If containedInCB Then ' it is a part of a Combo box
                        Base.SetValue(DatapointIndex, ArrayIndex, Value)
                        ReDraw()
                        RaiseEvent OnValueChange()
                    End If

                    ' Raise OnCbValueChanged event
                    If Me.IsEdited Then
                        RaiseEvent OnCbValueChanged(Me)
                        RaiseEvent OnCbValuePasted(Me)
                    End If
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".SetValue")
        End Try
    End Sub

    Private Sub Reset()
        Try
            ' The control stays disabled if any later step throws, because the Catch does not
            ' re-enable it.
            Me.Enabled = False
            Base.Reset()

            Me.Items.Clear()
            Me.Text = ""

            ' set the style to simple
            Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple

            ' reset the combo box choice array
            Me.m_cbValuesArray = Nothing
            ' Cleared so that the next Init lists every allowed value unless the property is
            ' set again.
            Me.m_ValueToRemInNms = ""

            ' disable the selected index changed event
            RemoveHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged
            Me.SelectedIndex = -1
            ' reenable the selected index changed event
            AddHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged

            Me.Enabled = True
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ResetData()
        Try
            Base.ResetData()
            ' disable the selected index changed event
            RemoveHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged
            Me.SelectedIndex = -1
            ' reenable the selected index changed event
            AddHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged
        Catch ex As Exception

        End Try
    End Sub

    ' when value of combo box is changed...
    ' Set the the value in the pds object - this raises a DatapointValueChange event,
    ' which then will configure the Proxy and the control value itself will
    ' get changed back to the actual value in the config file.
    Private Sub valrevexSelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            ' Remove the units from the text string so that only the value portion is stored
            Dim objNewValue As String = ParseOffTheUnits()
            Select Case FormatToType
                Case FormatType.PadWithZero
                    If m_dpadditionalvalue <> "" AndAlso m_dpadditionalvalue = objNewValue Then
                        Base.Value = objNewValue
                    Else
                        ' With PadWithZero the shown text "05" becomes the Integer 5, and only
                        ' the additional value stays a string. Non-numeric text makes CInt
                        ' throw, and that error is passed up through PassError.
                        Base.Value = CInt(objNewValue)
                    End If
                Case Else
                    ' Without a format type the value is stored as the string with its units
                    ' removed.
                    Base.Value = objNewValue
            End Select

            RaiseEvent OnValueChange()
            RaiseEvent OnCbValueChanged(Me)

            ' Help is refreshed only while the pointer is over the control. The flag is then
            ' cleared so the next MouseMove fetches help again.
            If Base.isMouseOver Then
                GetHelp()
            End If
            ' After index has changed we are not listening to the changes
            Base.isMouseOver = False

        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name + ".valrevexSelectedIndexChanged")
        End Try
    End Sub

    ' get the string value that does not incude the units
    Private Function ParseOffTheUnits() As String
        Try
            ' if this datapoint provides units, parse them off
            If Not Base.dpunits Is Nothing AndAlso Base.dpunits <> "" Then
                ' Replace removes the units text wherever it occurs in the string, not only at
                ' the end.
                Return Me.Text.Replace(Base.dpunits, "")
            Else
                ' otherwise, return the text
                Return Me.Text
            End If
        Catch ex As Exception

        End Try
        ' Any failure yields "", which the caller then stores as the value.
        Return ""
    End Function

    Private Sub valrevexComboBox_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter
        Try
            ' This condition is false only when the control is both read-only and inactive.
            ' Select(0, 0) removes any text selection.
            If Not Base.IsReadOnly Or Not Base.CtrlIsNotActive Then                   'highlighting control to disable copy&paste
                Me.Select(0, 0)
            End If

            Base.isMouseOver = True
            GetHelp()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub valrevexComboBox_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseMove
        Try
            If Not Base.IsReadOnly Or Not Base.CtrlIsNotActive Then
                Me.Select(0, 0)
            End If

            ' Help is fetched once per entry. Leave and a selection change clear the flag.
            If Not Base.isMouseOver Then

                Base.isMouseOver = True
                GetHelp()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub valrevexComboBox_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Leave, MyBase.MouseLeave
        Try
            ' The selection is left alone while the list is dropped down.
            If Not Me.DroppedDown Then
                Me.Select(0, 0)
            End If
            ' should always show help on move over control
            Base.isMouseOver = False
            ' GetHelp never raises an empty string, so this is the only place the help text is
            ' cleared.
            RaiseEvent OnHelpDescriptionChange("")
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnKeyDown(ByVal e As System.Windows.Forms.KeyEventArgs)
        Try
            ' Every key except Up and Down is marked handled before the base call. Only the
            ' arrow keys can change the choice.
            If Not e.KeyCode.Equals(System.Windows.Forms.Keys.Up) And Not e.KeyCode.Equals(System.Windows.Forms.Keys.Down) Then
                e.Handled = True
            End If
            MyBase.OnKeyDown(e)
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnKeyPress(ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' the text event for the combo box should not allow for entering
            ' text, but should allow the escape to go up so we can exit a 
            ' dialog.
            Const ESCAPE_KEY As Short = 27
            ' Character 27 is Escape. It is left unhandled so a dialog can still close.
            If Not e.KeyChar = ChrW(ESCAPE_KEY) Then
                e.Handled = True
            End If
            MyBase.OnKeyPress(e)
        Catch ex As Exception

        End Try
    End Sub

    ' copy the text 
    Private Sub MsgMenuItemCopy_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemCopy.Click
        Try
            ' The full shown text, units included, is copied. Paste matches whole item text,
            ' so copied text pastes into a control with the same items.
            Clipboard.SetDataObject(Me.Text)
        Catch ex As Exception

        End Try
    End Sub

    'paste the text
    Private Sub MenuItemPaste_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cMenuItemPaste.Click
        Dim s As String
        Try
            If Not Base.IsReadOnly AndAlso Not Base.CtrlIsNotActive Then
                ' If the clipboard holds no string, this line throws and the error is passed
                ' up through PassError.
                s = Clipboard.GetDataObject.GetData("System.String").ToString
                Dim containedInCB As Boolean = False

                Dim i As Integer
                For i = 0 To Items.Count - 1
                    If Items(i).ToString = s Then
                        If Base.dpunits IsNot Nothing AndAlso Base.dpunits <> "" Then
                            Base.Value = s.Replace(Base.dpunits, "")
                        Else
                            Base.Value = s
                        End If
                        containedInCB = True
                        Exit For
                    End If
                Next

                ' Paste raises OnValueChange only. OnCbValueChanged and OnCbValuePasted are
                ' raised from SetValue.
                If containedInCB Then
                    ReDraw()
                    RaiseEvent OnValueChange()
                End If
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Paste")
        End Try
    End Sub

    ' Redraws combo box items
    Private Sub ReDraw()
        Dim reconnect As Boolean
        Try
            ' A disabled control is greyed, emptied and set to simple style, and its handler
            ' is left untouched.
            If Not Me.Enabled Then
                Me.BackColor = Base.GetDisabledBackColor
                Me.Text = ""
                'set drop down style to simple (i.e., no textbox)
                SetComboBoxStyle(True)
                Exit Sub
            Else
                Base.SetBackAndForeColor()
            End If

            ' The handler is detached while Text is set so that a redraw never looks like a
            ' user selection and writes back to Base.Value. The reconnect flag makes the
            ' Finally block reattach it only after it was removed, so the early exit for a
            ' disabled control leaves the subscription as it was.
            RemoveHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged
            reconnect = True

            ' An inactive control shows "-" in simple style whatever the value is.
            If Not Base.CtrlIsNotActive Then     ' Is not a list of options for a drop-down combo box control        

                If Not Base.Value Is Nothing Then
                    ' A writable control gets a drop-down list, and a read-only one stays
                    ' simple.
                    SetComboBoxStyle(Base.IsReadOnly)
                    Dim objValue As String = Base.Value.ToString
                    Select Case objValue
                        Case "-", "Unknown", "Disabled", "Invalid"
                            Me.Text = objValue
                        Case Else
                            If objValue = m_ValueToRemInNms Then
                                Me.Text = objValue
                            Else
                                Select Case FormatToType
                                    Case FormatType.PadWithZero
                                        If m_dpadditionalvalue <> "" AndAlso m_dpadditionalvalue = objValue Then
                                            Me.Text = objValue
                                        Else
                                            ' PadLeft turns "5" into "05" and leaves "12"
                                            ' unchanged, which matches the ToString("00") items
                                            ' for non-negative values.
                                            Me.Text = objValue.PadLeft(2, "0"c)
                                            ' Units are appended only when they are not Nothing.
                                            ' An empty string adds nothing.
                                            If Not Base.dpunits Is Nothing Then
                                                Me.Text &= Base.dpunits
                                            End If
                                        End If
                                    Case Else
                                        Me.Text = objValue
                                        If Not Base.dpunits Is Nothing Then
                                            Me.Text &= Base.dpunits
                                        End If
                                End Select
                            End If
                    End Select
                Else
                    ' With no value the control is empty and simple.
                    SetComboBoxStyle(True)
                    Me.Text = ""
                End If
            Else
                SetComboBoxStyle(True)
                Me.Text = "-"
            End If

            If Base.isMouseOver Then
                GetHelp()
            End If

        Catch ex As Exception
        Finally
            If reconnect Then
                AddHandler SelectedIndexChanged, AddressOf valrevexSelectedIndexChanged
            End If
        End Try
    End Sub

    ' gets the help from the help database
    Private Sub GetHelp()
        Dim Help As String
        Try
            ' A control with text painting disabled always reports "Disabled" as its help.
            If valrevexDisableText Then
                Help = "Disabled"
            Else
                Help = Base.GetHelp(Base.Value)
            End If
            ' Empty help is not raised, so the previous help text stays visible.
            If Help <> "" Then
                RaiseEvent OnHelpDescriptionChange(Help)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    ''' <summary>
    ''' Style errors are swallowed so callers can switch style without guarding.
    ''' </summary>
    Private Sub SetComboBoxStyle(ByVal isSimple As Boolean)
        Try
            If isSimple Then
                Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
            Else
                Me.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDown
            End If
        Catch ex As Exception

        End Try
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        Try
            MyBase.OnGotFocus(e)
            ' A read-only or inactive control hands focus to the next tab stop, wrapping
            ' around. If the control has no top-level parent, the call throws and the
            ' exception is swallowed.
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Dim p As Windows.Forms.Control = Me.TopLevelControl
                p.SelectNextControl(Me, True, True, True, True)
            End If
        Catch ex As Exception

        End Try

    End Sub

End Class
