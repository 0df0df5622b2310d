Imports System.ComponentModel
Imports VALREVEX.Service
Imports VALREVEX.Service.Data

''' <summary>
''' An IP editor bound to one datapoint. Base.Value holds the dotted string, and a checked DHCP box
''' stands for the value 0.0.0.0.
''' </summary>
Public Class valrevexIPAddress
    Inherits UserControl
    Implements DatapointCustomControl

#Region " Properties and Events "

    '=========================================================
    'Visibility:    Private
    'Summary:		Holds root definitions for this datapoint custom control
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Base As New valrevexDatapointBase(Me, True)    'valrevexDatapoint properies

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to color in grey the backcolor for any status colors
    'attributes like alarm/offline/override ...
    '
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private m_DisabledColor As Boolean = False

    '=========================================================
    'Visibility:    Private
    'Summary:		If checkbox should be displayed.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private m_ShowCheckBox As Boolean = False

    '=========================================================
    'Visibility:    Private
    'Summary:		Indicates if user has modified checkbox but has not sent changes to value
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private m_CheckedChanged As Boolean = False

    '=========================================================
    'Visibility:    Private Const
    'Summary:		Used as default IP in valrevexIPInputBox 
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Const m_IPZero As String = "0.0.0.0"    'default ip address displayed in the checboxes

    '=========================================================
    'Visibility:    Private Const
    'Summary:		If DHCP becomes unchecked and if the old value is 0.0.0.0. '
    '               default IP 127.0.0.1 is displayed in checboxes waitng for user to change IP
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Const m_IPLocal As String = "127.0.0.1"   'if unchecked display 127.0.0.1 in the textboxes
    

    '=========================================================
    'Visibility:    Public
    'Summary:		Used to indicate when user clicked on the checkbox
    'Remarks:		This happens when we set a 0.0.0.0 IP in valrevexIPAddress or disable the control. 
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Public Event CheckedChanged(ByVal isChecked As Boolean)

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to indicate user changed the IP or checkedbox.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Event OnValueChange As ValueChangeHandler Implements DatapointCustomControl.OnValueChanged

    '=========================================================
    'Visibility:    Public
    'Summary:		Used to pass the user help in tdb to the container
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Public Event OnHelpDescriptionChange As HelpChangeHandler Implements valrevexCustomControl.OnHelpDescriptionChange

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to pass initialization and other errors to the container
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Event PassError As PassErrorHandler Implements valrevexCustomControl.OnError

    '=========================================================
    'Visibility:    Public
    'Summary:		Creates the control and joins the textbox events
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Public Sub New()
        InitializeComponent()

        ' Wired in code rather than with Handles, to pair with the RemoveHandler and AddHandler
        ' calls in SetIPInTextBoxes.
        AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged

        AddHandler Quad1.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad2.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad3.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad4.Enter, AddressOf valrevexTextBoxEnter

        ' Double-click reuses the Enter handler, so the whole quad is selected and typing replaces
        ' it.
        AddHandler Quad1.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad2.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad3.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad4.DoubleClick, AddressOf valrevexTextBoxEnter

        AddHandler Quad1.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad2.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad3.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad4.KeyPress, AddressOf valrevexTextBoxKeyPress
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns the control type (valrevexCustomControl) 
    '
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private ReadOnly Property ControlType() As DatapointCustomControlTypes Implements valrevexCustomControl.ControlType
        Get
            Return DatapointCustomControlTypes.valrevexIPAddress
        End Get
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the datapoint name
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.Category("_VistaNET"), Description("The datapoint name from units.xml this control binds to")> Public Property valrevexDpName As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal value As String)
            Base.dpname = value
        End Set
    End Property

    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Category("_VistaNET"), Description("The array index of the datapoint this control binds to")> Public Property valrevexDpArrayIndex As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the datapoint subscription group index
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Category("_VistaNET"), Description("The subscription group index for this datapoint")> Public Property valrevexGrpIndex As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the datapoint spare subscription group index
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.DefaultValue(0), System.ComponentModel.Category("_VistaNET"), Description("The datapoint value can be taken only from specified group or from any available")> Public Property valrevexSpareGroupIndex As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the DisableBackColor value 
    '
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.Category("_VistaNET"), Description("Disable the backcolor painting for status attributes")> Public Property valrevexDisableBackColor() As Boolean
        Get
            Return m_DisabledColor
        End Get
        Set(ByVal value As Boolean)
            m_DisabledColor = value
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the checkbox visibility value. If not set control will not contain checkbox.   
    '
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.Category("_VistaNET"), Description("Hide the checkbox for the IPAddress control")> Public Property valrevexShowCheckBox() As Boolean
        Get
            Return m_ShowCheckBox
        End Get
        Set(ByVal value As Boolean)
            m_ShowCheckBox = value
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns if the control has its text paint disabled
    '                Note: If set, focused mode is automatically reset to its original state on viewer
    'Remarks:		See valrevexCallstateLabel.valrevexDisableText
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.Category("_VistaNET"), Description("Disable the text painting for this control.  Used to disable the control text output."), System.ComponentModel.DefaultValue(False)> Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal value As Boolean)
            ' Acts only on a real change. When text is disabled the quads are locked, and ReDraw
            ' then blanks them.
            If Base.CtrlIsNotActive <> value Then
                Base.CtrlIsNotActive = value
                Me.EnabledTextBoxes = Not value
                Me.ReDraw()
            End If
        End Set
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns the current state of the checkbox.   
    '
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    <System.ComponentModel.Category("_VistaNET"), Description("Show current state of checkbox.")> Public ReadOnly Property valrevexIsChecked() As Boolean
        Get
            Return DHCP.Checked
        End Get
    End Property


#End Region

#Region " DatapointCustomControl Interface "

    '=========================================================
    'Visibility:    Public
    'Summary:		Sets an array with datapoint values indexed by [DatapointIndex, ArrayIndex]
    'Remarks:		See valrevexDatapointBase.GetValueArray()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Sub GetValueArray(ByRef Values As System.Array)
        Base.GetValueArray(Values)
    End Sub

    '=========================================================
    'Visibility:    Public
    'Summary:		Sets an array with indices Values used when configuring one or more datapoints
    'Remarks:		See datapoint.GetIndicesArray()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Sub GetIndicesArray(ByRef ArrayIndices As System.Array)
        Base.GetIndicesArray(ArrayIndices)
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns the datapoint subscription group index
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private ReadOnly Property GroupIndex() As Integer Implements DatapointCustomControl.GroupIndex
        Get
            Return Base.GroupIndex
        End Get
    End Property

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns the datapoint access
    'Remarks:		See valrevexDatapointBase.Access
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private ReadOnly Property Access() As DatapointAccess Implements DatapointCustomControl.Access
        Get
            Return Base.Access
        End Get
    End Property

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns the number of pending configurations
    'Remarks:		See valrevexDatapointBase.ConfigureCount()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    '=========================================================
    'Visibility:    Public
    'Summary:		Returns a boolean if this datapoint is edited
    'Remarks:		See valrevexDatapointBase.IsEdited
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns the undo count to control undo buttons
    'Remarks:		See datapoint.UndoCount
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private ReadOnly Property UndoCount() As Short Implements DatapointCustomControl.UndoCount
        Get
            Return Base.UndoCount
        End Get
    End Property

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns an array of datapoint and array indices
    'Remarks:		See datapoint.DatapointAndArrayIndices
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private ReadOnly Property DatapointAndArrayIndices() As System.Array Implements DatapointCustomControl.DatapointAndArrayIndices
        Get
            Return Base.DatapointAndArrayIndices
        End Get
    End Property

    '=========================================================
    'Visibility:    Public
    'Summary:		Check if a value Val is within any datapoint bounderies
    'Remarks:		See valrevexDatapointBase.ValueTag()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Function ValueTag(ByVal Val As Object) As Byte
        Return Base.ValueTag(Val)
    End Function

    '=========================================================
    'Visibility:    Private
    'Summary:		Init control 
    'Remarks:		Starts when a datapoint is assigned to the control
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init

        Try
            ' The assignment converts Obj to IUnit. An object that is not an IUnit throws and is
            ' reported through PassError.
            Dim m_Unit As IUnit = Obj
            Dim Ret As Boolean

            'Base init
            Ret = Base.Init(m_Unit, Data)

            ' A failed Base.Init disables the whole control. Every later entry point checks
            ' Me.Enabled, so the control stays idle until enabled again.
            If Ret = False Then
                Me.Enabled = False
                Exit Sub
            End If

            m_CheckedChanged = False

            ' m_ShowCheckBox takes effect here. Changing valrevexShowCheckBox after Init does not
            ' show, hide or wire the checkbox until the next Init.
            DHCP.Visible = m_ShowCheckBox
            DHCP.Enabled = m_ShowCheckBox

            ' The checkbox handler is attached only when the checkbox is shown. UpdateDHCPChecked
            ' attaches it again after each sync.
            If m_ShowCheckBox Then
                RemoveHandler DHCP.CheckedChanged, AddressOf valrevexCheckedChanged
                AddHandler DHCP.CheckedChanged, AddressOf valrevexCheckedChanged
            Else
                RemoveHandler DHCP.CheckedChanged, AddressOf valrevexCheckedChanged
            End If

            ' Like the checkbox flag, valrevexDisableBackColor is passed to Base only during Init.
            Base.ChangeBackground = Not m_DisabledColor

            Me.ReDraw()
         
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try

    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Discards temporary values and resets screen to original state
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled = True Then
                ' Discard the pending value first, then clear the checkbox edit flag, so the
                ' redraw shows the stored state without edit colors.
                Base.Cancel()
                'changed character until DHCP mode changes in code for 3xx and after
                m_CheckedChanged = False
                ReDraw()
            End If
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Sets a configuration request on datapoint pending array
    'Remarks:		See datapoint.SetPendingConfiguration()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' Disabled or read-only controls add nothing to Values or ArrayIndices.
            If Me.Enabled AndAlso Base.IsReadOnly = False Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Configure done event
    'Remarks:		See datapoint.ConfigureDone
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)

                ' Success or Cancelled clears the checkbox edit flag. Other results keep the
                ' checkbox colored as edited.
                If Result = ConfigureResult.Cancelled OrElse Result = ConfigureResult.Success Then
                    m_CheckedChanged = False
                End If

                Me.ReDraw()
            End If
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Undo last configured request event
    'Remarks:		See datapoint.Undo()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled Then
                Base.Undo(Values, ArrayIndices)
                ' Cleared whenever an undo runs, whether or not the undone step came from the
                ' checkbox.
                m_CheckedChanged = False
                Me.ReDraw()
            End If
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		RefreshFromArray method {used in Targeting}
    'Remarks:		See valrevexDatapointBase.GetValueFromArray()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            If Me.Enabled Then
                If Va Is Nothing = False Then

                    ' Redraw only when Base reports that it took a value from the array.
                    If Base.GetValueFromArray(Va) Then
                        Me.ReDraw()
                    End If

                End If

            End If
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Public
    'Summary:		Used to change values only for another screen targeting control
    'Remarks:		See valrevexDatapointBase.SetValue()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        If Me.Enabled Then
            If Base.IsReadOnly = False Then

                Try

                    ' Compared as strings, so an equal value is ignored. If either side is
                    ' Nothing, ToString throws and the empty Catch leaves everything unchanged.
                    If Base.Value.ToString <> Value.ToString Then
                        Base.SetValue(DatapointIndex, ArrayIndex, Value)
                        ' Each differing value flips the flag, so two such calls in a row leave it
                        ' False.
                        m_CheckedChanged = Not m_CheckedChanged 'changed character until DHCP mode changes in code for 3xx and after
                        Me.ReDraw()
                    End If

                Catch

                End Try

            End If
        End If
    End Sub

    '=========================================================
    'Visibility:    Public
    'Summary:		Reset method
    'Remarks:		See valrevexDatapointBase.Reset()
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Sub Reset()
        Try
            Base.Reset()
            ' Reset also hides and disables the checkbox. ResetData below clears only Base and
            ' leaves the screen as shown.
            DHCP.Visible = False
            DHCP.Enabled = False
            m_CheckedChanged = False
        Catch

        End Try
    End Sub
    '=========================================================
    'Visibility:    Public
    'Summary:		Reset data method - backend data is reset but control stays on the screen.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Public Sub ResetData()
        Try
            Base.Reset()
        Catch

        End Try
    End Sub

#End Region

#Region " Datapoint control "

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to enable/disable the textboxes
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Property EnabledTextBoxes() As Boolean
        Get
            Return Quad1.Enabled
        End Get
        Set(ByVal b As Boolean)
            ' All four quads change together, and only through this property, so reading Quad1
            ' stands for all of them.
            If Quad1.Enabled <> b Then
                Quad1.Enabled = b
                Quad2.Enabled = b
                Quad3.Enabled = b
                Quad4.Enabled = b
            End If
        End Set
    End Property

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns IP address from the textboxes
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Function GetIPFromTextBoxes() As String
        Try
            'return 0.0.0.0 if empty
            If Quad1.Text = "" Then Return m_IPZero

            ' Only Quad1 is tested for empty. Blank inner quads give, for example, "10.0..5".
            Dim strIP As String = ""
            strIP = Quad1.Text & "."
            strIP = strIP & Quad2.Text & "."
            strIP = strIP & Quad3.Text & "."
            strIP = strIP & Quad4.Text

            Return strIP
        Catch
            'return empty if IP is wrong

        End Try

        ' Reached only when joining the text throws.
        Return ""
    End Function

    '=========================================================
    'Visibility:    Private
    'Summary:		Checks if IP is a valid IP address and returns its quads in sQuad
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Function IsIPAddress(ByVal IP As String, ByRef sQuad() As String) As Boolean
        Dim Ret As Boolean = True

        Try
            'Test for IP address
            Dim sBuffer(3) As String
            sBuffer(0) = ""
            Dim iCounter As Integer = 0
            For I As Integer = 1 To IP.Length
                If Mid(IP, I, 1) = "." Then
                    iCounter += 1
                    sBuffer(iCounter) = ""
                Else
                    sBuffer(iCounter) &= Mid(IP, I, 1)
                End If
            Next

            For I As Integer = 0 To 3
                ' A part must print back identically through Val. This rejects empty parts (""
                ' becomes "0"), leading zeros ("010" becomes "10") and any non-digit text, so an
                ' address with fewer than four parts also fails.
                If sBuffer(I) <> Val(sBuffer(I)).ToString Then Ret = False
                ' Accept 0 to 255 only. sQuad receives only the parts in range, so callers must
                ' use it only when the function returns True.
                If (Val(sBuffer(I)) < 0 Or Val(sBuffer(I)) > 255) = True Then
                    Ret = False
                Else
                    sQuad(I) = sBuffer(I)
                End If
            Next
        Catch
            Ret = False
        End Try

        Return Ret

    End Function

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns textboxes backgound color based on status attributes
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Function GetBackColor() As System.Drawing.Color
        Try
            'fix for 108849
            If Base.IsReadOnly = False Then
                ' Gray while inactive or while DHCP is shown and checked, since the quads are then
                ' not editable. VB And evaluates both operands.
                If Base.CtrlIsNotActive = True OrElse (m_ShowCheckBox = True And DHCP.Checked = True) Then   'background is gray only when control is inactive
                    Return System.Drawing.SystemColors.Control
                End If

            Else    'Readonly: forced constant background color
                Return System.Drawing.SystemColors.Control
            End If

            ' Precedence after the gray cases: edited (Wheat), then status colors, then the normal
            ' window color.
            If IsEdited Then
                Return System.Drawing.Color.Wheat
            End If

            If Base.DpHasStatusColors Then
                Return Base.GetStatusBackColor(Nothing)
            End If

            Return System.Drawing.SystemColors.Window

        Catch
        End Try

        ' Reached only through the Catch. Any failure falls back to the neutral control color.
        Return System.Drawing.SystemColors.Control

    End Function

    '=========================================================
    'Visibility:    Private
    'Summary:		Returns checkbox backgound color based on status attributes
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Function GetCheckBoxBackColor() As System.Drawing.Color
        Try
            'fix for 108849
            If Base.IsReadOnly = True OrElse Base.CtrlIsNotActive = True Then 'background is gray only when control is inactive
                Return System.Drawing.SystemColors.Control
            End If

            ' if Checkbox is selected and m_CheckedChanged is true it has been changed by the user
            If m_ShowCheckBox = True And m_CheckedChanged = True Then
                Return System.Drawing.Color.Wheat
            End If

            ' Wheat only while the checkbox is shown and holds an unsent change. Read-only and
            ' inactive states were handled above.
            Return System.Drawing.SystemColors.Window
        Catch
        End Try

        Return System.Drawing.SystemColors.Control
    End Function


    '=========================================================
    'Visibility:    Private
    'Summary:		Redraw method. Sets sets IP in checkboes based on the checkbox and textbox mode.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub ReDraw()
        Try

            If Me.Enabled Then
                ' Inactive text: blank the quads. Their enabled state was already set by
                ' valrevexDisableText, and the checkbox is left as it is.
                If Base.CtrlIsNotActive Then        'blank IP
                    Me.SetIPInTextBoxes()
                ElseIf Base.Value Is Nothing Then 'blank IP
                    ' No value yet: hide the checkbox and lock the quads, so nothing can be typed
                    ' against an empty datapoint.
                    Me.DHCP.Visible = False
                    Me.EnabledTextBoxes = False
                    Me.SetIPInTextBoxes()
                Else    'IP is set
                    Dim strVal As String = Base.Value.ToString

                    If Me.m_ShowCheckBox = False Then   'no checkobox, Set textboxes 
                        Me.SetIPInTextBoxes(strVal)
                    Else
                        Me.DHCP.Visible = True
                        Me.UpdateDHCPChecked(strVal)    'set checkbox
                        If strVal = m_IPZero Then       'If 0.0.0.0 blank textboxes
                            Me.SetIPInTextBoxes()
                        Else
                            Me.SetIPInTextBoxes(strVal) 'set textboxes
                        End If
                    End If
                    ' Quads are editable only while DHCP is unchecked. Without a checkbox,
                    ' DHCP.Checked stays False here, so they remain enabled.
                    Me.EnabledTextBoxes = Not Me.DHCP.Checked
                End If

                ' Colors are applied after the value and checkbox state are settled, because both
                ' color functions read that state.
                Me.UpdateTextBoxesBackColor()
                Me.DHCP.CheckBoxColor = Me.GetCheckBoxBackColor()
            End If
        Catch
        End Try

    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Sets checkbox to IP based on the IP value
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub UpdateDHCPChecked(ByVal strVal As String)
        Try
            ' Detach CheckedChanged while syncing the checkbox from the stored value. Otherwise
            ' valrevexCheckedChanged would flip m_CheckedChanged and write Base.Value during a
            ' plain redraw.
            RemoveHandler DHCP.CheckedChanged, AddressOf valrevexCheckedChanged
            If strVal = m_IPZero Then
                If DHCP.Checked = False Then   'if IP is 0.0.0.0 Check
                    DHCP.Checked = True    'checked changed event is raised
                End If
            Else                'if IP is not 0.0.0.0 do not check
                If DHCP.Checked = True Then    'checked changed event is raised only
                    DHCP.Checked = False
                End If
            End If
            ' Raised on every sync, even when Checked did not change, so listeners always get the
            ' current state after a redraw.
            RaiseEvent CheckedChanged(DHCP.Checked)

            AddHandler DHCP.CheckedChanged, AddressOf valrevexCheckedChanged
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to handle keypress, selection of next texbox etc.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)

        Try
            Dim myTextbox As TextBox = sender
            Dim Changed As Boolean = False

            ' Clamp values over 255. With MaxLength 3, "300" becomes "255". Assigning Text
            ' re-enters this handler while it is still attached, so the nested call handles "255"
            ' before this call continues.
            If Val(myTextbox.Text) > 255 Then
                myTextbox.Text = "255"
                Changed = True
            End If

            ' drop leading zeros, e.g. "05" becomes "5"
            If myTextbox.Text.Length > 1 AndAlso myTextbox.Text.StartsWith("0") Then
                myTextbox.Text = Val(myTextbox.Text).ToString
                myTextbox.SelectionStart = myTextbox.Text.Length
            End If

            ' A third digit advances focus to the next quad. Quad4 has no successor and keeps
            ' focus.
            If myTextbox.Text.Length = 3 Then
                Me.SelectNextTextBox(myTextbox.Name)
                Changed = True
            ElseIf myTextbox.Text.Length > 0 Then
                Changed = True
            Else
                ' An emptied quad is refilled with "0" and selected, so the next digit replaces
                ' it. The assignment re-enters this handler, and that nested call stores the
                ' value.
                myTextbox.Text = "0"
                myTextbox.SelectAll()
            End If

            If Changed = True Then
                ' Every accepted edit writes the joined address to Base.Value at once. No full
                ' IsIPAddress check is made here.
                Base.Value = Me.GetIPFromTextBoxes()
                RaiseEvent OnValueChange()
            End If

            Me.UpdateTextBoxesBackColor()

        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to handle the checkbox changed event. Depending if the checkbox is checked or not
    '               appropriate value is set in the base of Me and Checkbox color is set accordinaly.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexCheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            If m_ShowCheckBox = True Then
                ' The flag toggles rather than being set. Checking and then unchecking before
                ' sending leaves it False again, so the checkbox is no longer colored as edited.
                m_CheckedChanged = Not m_CheckedChanged

                If DHCP.Checked = True Then     ' set the checked basic IP address to 0.0.0.0

                    Me.SetIPInTextBoxes()
                    Base.Value = m_IPZero
                    Me.EnabledTextBoxes = False
                Else
                    ' With no stored value, the boxes keep whatever they show and no value is
                    ' written.
                    If Base.Value Is Nothing = False Then
                        Dim strIP As String = Base.Value.ToString
                        If strIP = m_IPZero OrElse strIP = "" Then
                            ' set the unchecked basic IP address to 127.0.0.1, if old IP = 0.0.0.0
                            Me.SetIPInTextBoxes(m_IPLocal)
                            Base.Value = m_IPLocal
                        Else    'otherwise return to previous vlue
                            ' Only the boxes are refilled here. Base.Value already holds this
                            ' address and is left as it is.
                            Me.SetIPInTextBoxes(strIP)
                        End If
                    End If
                    Me.EnabledTextBoxes = True
                    Me.Quad1.Focus()
                End If

                Me.DHCP.CheckBoxColor = Me.GetCheckBoxBackColor()
                Me.UpdateTextBoxesBackColor()
                RaiseEvent CheckedChanged(DHCP.Checked)
                RaiseEvent OnValueChange()
            End If
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to set textboxes based on IP.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub SetIPInTextBoxes(Optional ByVal IP As String = Nothing)
        Try
            ' Detach TextChanged before writing the quads. Otherwise each programmatic write would
            ' run valrevexTextChanged, which stores a value in Base.Value and raises OnValueChange
            ' as if the user had typed. The handlers are attached again below, so each quad keeps
            ' exactly one.
            RemoveHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad4.TextChanged, AddressOf valrevexTextChanged

            Quad1.Text = ""
            Quad2.Text = ""
            Quad3.Text = ""
            Quad4.Text = ""

            If Not IP Is Nothing AndAlso IP <> "" Then
                Dim sQuad(3) As String

                ' An address that fails IsIPAddress leaves all four boxes blank, because they were
                ' cleared above.
                If Me.IsIPAddress(IP, sQuad) Then
                    Quad1.Text = sQuad(0)
                    Quad2.Text = sQuad(1)
                    Quad3.Text = sQuad(2)
                    Quad4.Text = sQuad(3)
                End If

            End If

            AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged

        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to change the backgound in textboxes based on status attributes
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub UpdateTextBoxesBackColor()
        Try
            Dim b As System.Drawing.Color = Me.GetBackColor

            Quad1.BackColor = b
            Quad2.BackColor = b
            Quad3.BackColor = b
            Quad4.BackColor = b

            b = Nothing
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to handle keypress, selection of next texbox etc.
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexTextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)

        Try

            ' A dot or Enter moves to the next quad and is swallowed, so a dot never lands in the
            ' text.
            If e.KeyChar = "." Or e.KeyChar = ChrW(Keys.Enter) Then
                Dim myTextbox As TextBox = sender
                Me.SelectNextTextBox(myTextbox.Name)    'moved from KeyChange to keypress
                e.Handled = True
                Exit Sub
            ElseIf e.KeyChar < "0" Or e.KeyChar > "9" Then
                If e.KeyChar <> ChrW(Keys.Back) Then
                    e.Handled = True
                End If
            End If
        Catch
        End Try

    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to select the text of the entered quad
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexTextBoxEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim myTextbox As TextBox = sender
            myTextbox.SelectAll()
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to select next quad
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub SelectNextTextBox(ByVal myTextBoxName As String)
        Try
            ' Dispatch is by control name. Renaming the designer's Quad controls stops the
            ' advance.
            Select Case myTextBoxName
                Case "Quad1"
                    Me.Quad2.Focus()
                    Me.Quad2.SelectAll()
                Case "Quad2"
                    Me.Quad3.Focus()
                    Me.Quad3.SelectAll()
                Case "Quad3"
                    Me.Quad4.Focus()
                    Me.Quad4.SelectAll()
            End Select
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to pass the user help in tdb to the container
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexIPAddressMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, DHCP.MouseEnter, Quad1.MouseEnter, Quad2.MouseEnter, Quad3.MouseEnter, Quad4.MouseEnter, Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter
        Try
            ' The same handler is listed for every child, so hovering over any part of the control
            ' sends the help text.
            Base.isMouseOver = True

            Me.GetHelp()
        Catch
        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		Used to reset the user help on defocus
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub valrevexIPAddressMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            Base.isMouseOver = False
            ' Leaving the control clears the container's help text.
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

    '=========================================================
    'Visibility:    Private
    'Summary:		User help in tdb
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Private Sub GetHelp()
        Try
            Dim sText As String

            If valrevexDisableText Then
                sText = "Disabled"
            Else
                sText = Base.GetHelp(Base.Value)
            End If

            ' An empty help text raises nothing, so the previous text stays until MouseLeave.
            If sText <> "" Then
                RaiseEvent OnHelpDescriptionChange(sText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

#End Region

#Region " IO Events "

    '=========================================================
    'Visibility:    Protected
    'Summary:		Used to handle io gotfocus in Find tools
    'Remarks:		
    '
    'Created:       
    'LastEdit:      
    '=========================================================
    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        Try
            ' A read-only control passes focus on, moving forward through tab stops, into nested
            ' controls, and wrapping at the end.
            If Base.IsReadOnly = True Then
                TopLevelControl.SelectNextControl(Me, True, True, True, True)
            End If
        Catch
        End Try
    End Sub

#End Region

End Class
