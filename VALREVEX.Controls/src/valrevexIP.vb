' A Windows Forms user control that shows and edits a dotted four-part address in four text boxes
' (Quad1 to Quad4) bound to one datapoint held by valrevexDatapointBase. Values come in through
' Init, RefreshFromArray, SetValue, Undo, Cancel and ConfigureDone, are stored in Base, and ReDraw
' splits Base.Value into the boxes through IsIPAddress and SetIPInTextBoxes. User edits go the
' other way: KeyPress filters keys, TextChanged clamps and normalizes each box, then rebuilds the
' whole string with GetIPFromTextBoxes, stores it in Base.Value and raises OnValueChange.
' SetIPInTextBoxes detaches the TextChanged handlers while it writes, so filling the boxes from
' code is never taken as a user edit. Init must succeed first; if Base.Init fails the control is
' disabled, and most datapoint methods then do nothing because they check Me.Enabled.
Imports VALREVEX
Imports VALREVEX.Service.Data
Imports System.Runtime.InteropServices
Imports System.ComponentModel

Public Class valrevexIP
    Inherits System.Windows.Forms.UserControl
    Implements DatapointCustomControl

#Region "Private variables"
    ''' <summary>
    ''' Holds the binding, current value, edit and undo state, read-only flag and status colors;
    ''' nearly every interface member here only forwards to it.
    ''' </summary>
    Private Base As valrevexDatapointBase = New valrevexDatapointBase(Me, True)
    Private m_DisabledColor As Boolean = False
    ''' <summary>
    ''' Returned by GetIPFromTextBoxes when the first box is empty, and shown by ReDraw when the
    ''' value is "-".
    ''' </summary>
    Private Const m_IPZero As String = "0.0.0.0"
    Private Const m_IPLocal As String = "127.0.0.1"
#End Region

#Region "Designer Implementation"
	''' <summary>
	''' TextChanged handlers are attached here in code rather than with Handles so that
	''' SetIPInTextBoxes can detach and re-attach them; the handler names there must match these
	''' exactly.
	''' </summary>
	Public Sub New()
		MyBase.New()

		'This call is required by the Windows Form Designer.
		InitializeComponent()

		'Handle the TextChanged for the valrevexIP text boxes
		AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
		AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
		AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
		AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged

		' Entering a box by focus or double-clicking it selects its whole text, so the next digit
		' typed replaces the part instead of appending to it.
		AddHandler Quad1.Enter, AddressOf valrevexTextBoxEnter
		AddHandler Quad2.Enter, AddressOf valrevexTextBoxEnter
		AddHandler Quad3.Enter, AddressOf valrevexTextBoxEnter
		AddHandler Quad4.Enter, AddressOf valrevexTextBoxEnter
		AddHandler Quad1.DoubleClick, AddressOf valrevexTextBoxEnter
		AddHandler Quad2.DoubleClick, AddressOf valrevexTextBoxEnter
		AddHandler Quad3.DoubleClick, AddressOf valrevexTextBoxEnter
		AddHandler Quad4.DoubleClick, AddressOf valrevexTextBoxEnter

		AddHandler Quad1.KeyPress, AddressOf valrevexTextBoxKeyPress
		AddHandler Quad2.KeyPress, AddressOf valrevexTextBoxKeyPress
		AddHandler Quad3.KeyPress, AddressOf valrevexTextBoxKeyPress
		AddHandler Quad4.KeyPress, AddressOf valrevexTextBoxKeyPress

	End Sub

    'Control Designer used properties

    <Description("The datapoint name from units.xml this control binds to"), Category("_VistaNET")> Public Property valrevexDpName() As String
        Get
            Return Base.dpname
        End Get
        Set(ByVal Value As String)
            Base.dpname = Value
        End Set
    End Property

    <Description("The array index of the datapoint this control binds to"), Category("_VistaNET"), DefaultValue(0)> Public Property valrevexDpArrayIndex() As Integer
        Get
            Return Base.DpArrayIndex
        End Get
        Set(ByVal Value As Integer)
            Base.DpArrayIndex = Value
        End Set
    End Property

    <Description("The subscription group index for this datapoint"), Category("_VistaNET"), DefaultValue(0)> Public Property valrevexGrpIndex() As Integer
        Get
            Return Base.GroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.GroupIndex = Value
        End Set
    End Property

    <Description("The datapoint value can be taken only from specified group or from any available"), Category("_VistaNET"), DefaultValue(0)> Public Property valrevexSpareGroupIndex() As Integer
        Get
            Return Base.SpareGroupIndex
        End Get
        Set(ByVal Value As Integer)
            Base.SpareGroupIndex = Value
        End Set
    End Property

    <Description("Disable the backcolor painting for status attributes"), Category("_VistaNET")> Public Property valrevexDisableBackColor() As Boolean
        Get
            Return m_DisabledColor
        End Get
        Set(ByVal Value As Boolean)
            m_DisabledColor = Value
        End Set
    End Property

    <Description("Disable the text painting for this control.  Used to disable the control text output."), Category("_VistaNET"), DefaultValue(False)> Public Property valrevexDisableText() As Boolean
        Get
            Return Base.CtrlIsNotActive
        End Get
        Set(ByVal Value As Boolean)
            ' Only acts on a real change. With text disabled ReDraw hits the CtrlIsNotActive
            ' branch and empties all four boxes, and GetBackColor returns the gray control color.
            If Base.CtrlIsNotActive <> Value Then
                Base.CtrlIsNotActive = Value
                Me.EnabledTextBoxes = Not Value
                ReDraw()
            End If
        End Set
    End Property

#End Region

#Region "DatapointCustomControl Implementation"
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
            Return DatapointCustomControlTypes.valrevexIP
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

    Private Function ConfigureCount(ByVal BothSides As Boolean) As Short Implements DatapointCustomControl.ConfigureCount
        Return Base.ConfigureCount()
    End Function

    Public ReadOnly Property IsEdited() As Boolean Implements DatapointCustomControl.IsEdited
        Get
            Return Base.IsEdited
        End Get
    End Property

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

    ''' <summary>
    ''' If Obj is not an IUnit the assignment throws; the error is reported through PassError and
    ''' the control stays enabled but unconfigured.
    ''' </summary>
    Private Sub Init(ByVal Obj As Object, ByVal Data As System.Array) Implements valrevexCustomControl.Init
        Try
            'Datapoint sequence is defined here and cannot be changed
            Dim u As Global.VALREVEX.Service.Data.IUnit = Obj
            If Not Base.Init(u, Data) Then
                Me.Enabled = False
                Exit Sub
            End If
            ' m_DisabledColor is passed to Base only here. Changing valrevexDisableBackColor after
            ' Init does not reach Base.
            Base.ChangeBackground = Not m_DisabledColor
            ReDraw()
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".Init")
        End Try
    End Sub

    Private Sub Cancel() Implements DatapointCustomControl.Cancel
        Try
            If Me.Enabled Then
                Base.Cancel()
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub Configure(ByVal BothSides As Boolean, ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Configure
        Try
            ' A read-only or disabled control adds nothing, leaving Values and ArrayIndices as the
            ' caller passed them.
            If Me.Enabled AndAlso Not Base.IsReadOnly Then
                Base.Configure(Values, ArrayIndices)
            End If
        Catch
        End Try
    End Sub

    Private Sub ConfigureDone(ByVal Result As ConfigureResult) Implements DatapointCustomControl.ConfigureDone
        Try
            If Me.Enabled Then
                Base.ConfigureDone(Result)
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub Undo(ByRef Values As System.Array, ByRef ArrayIndices As System.Array) Implements DatapointCustomControl.Undo
        Try
            If Me.Enabled Then
                Base.Undo(Values, ArrayIndices)
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Private Sub RefreshFromArray(ByVal Va As System.Array) Implements DatapointCustomControl.RefreshFromArray
        Try
            ' Redraws only when Base reports that it took a new value from the array, so unrelated
            ' refreshes leave the boxes and any selection alone.
            If Me.Enabled AndAlso Va IsNot Nothing AndAlso Base.GetValueFromArray(Va) Then
                ReDraw()
            End If
        Catch
        End Try
    End Sub

    Public Sub SetValue(ByVal DatapointIndex As Short, ByVal ArrayIndex As Short, ByVal Value As Object)
        If Me.Enabled AndAlso Not Base.IsReadOnly Then
            Try
                ' Equal string forms skip the write. If Value is Nothing, ToString
                ' throws and the catch drops the call.
                If Base.Value Is Nothing OrElse Base.Value.ToString <> Value.ToString Then
                    Base.SetValue(DatapointIndex, ArrayIndex, Value)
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
            Base.Reset()
        Catch
        End Try
    End Sub

    Public Sub ResetData()
        Try
            Base.Reset()
        Catch
        End Try
    End Sub
#End Region

    Private Property EnabledTextBoxes() As Boolean
        Get
            ' Quad1 stands for all four boxes; the setter always changes them together, so they
            ' stay in step.
            Return Quad1.Enabled
        End Get
        Set(ByVal Value As Boolean)
            If Quad1.Enabled <> Value Then
                Quad1.Enabled = Value
                Quad2.Enabled = Value
                Quad3.Enabled = Value
                Quad4.Enabled = Value
            End If
        End Set
    End Property

    'Create an IP string from the four IP text boxes
    Private Function GetIPFromTextBoxes() As String
        Try
            If Quad1.Text = "" Then
                Return m_IPZero
            Else
                'Build the IP string
                Dim sResultIP As String = ""
                sResultIP = Quad1.Text & "."
                sResultIP = sResultIP & Quad2.Text & "."
                sResultIP = sResultIP & Quad3.Text & "."
                sResultIP = sResultIP & Quad4.Text

                Return sResultIP
            End If
        Catch
        End Try

        Return ""
    End Function

    ' check that string contains valid IP addres
    Private Function IsIPAddress(ByVal IP As String, ByRef sQuad() As String) As Boolean
        ' Splits on "." into at most four parts: a fifth part indexes past sIP and the catch
        ' returns False. With fewer than four parts or an empty part, the text compare fails,
        ' since "" differs from "0", so the result is False. sQuad is filled for in-range parts
        ' even when the result is False, so callers use it only on True.
        Dim bRet As Boolean = True
        Try
            Dim sIP(3) As String
            sIP(0) = ""
            Dim i As Integer = 0
            ' parse string
            For iIP As Integer = 1 To IP.Length
                If Mid$(IP, iIP, 1) = "." Then
                    i = i + 1
                    sIP(i) = ""
                Else
                    sIP(i) = sIP(i) & Mid$(IP, iIP, 1)
                End If
            Next
            For i = 0 To 3
                If sIP(i) <> Val(sIP(i)).ToString Then bRet = False ' prevent from "012" for example
                If Val(sIP(i)) < 0 Or Val(sIP(i)) > 255 Then
                    bRet = False ' prevent from 888.10.10.200 for example
                Else
                    sQuad(i) = sIP(i)
                End If
            Next
        Catch
            bRet = False
        End Try
        Return bRet
    End Function

#Region "Private Procedures"
    'Get the proper back color
    Private Function GetBackColor() As Color
        ' Order matters: read-only or inactive wins over edited (Wheat), which wins over datapoint
        ' status colors; any exception falls back to the gray control color.
        Try
            If Base.IsReadOnly OrElse Base.CtrlIsNotActive Then
                Return SystemColors.Control
            ElseIf IsEdited Then
                Return Color.Wheat
            ElseIf Base.DpHasStatusColors Then
                Return Base.GetStatusBackColor()
            Else
                Return SystemColors.Window
            End If
        Catch
            Return SystemColors.Control
        End Try
    End Function

    'Get the proper back color for a checkbox
    Private Function GetCheckBoxBackColor() As Color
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

    'Update display
    Private Sub ReDraw()
        ' Nothing happens while the control is disabled. A missing value clears and locks the
        ' boxes. A string that IsIPAddress rejects leaves the boxes empty but enabled.
        Try
            If Me.Enabled Then
                If Base.CtrlIsNotActive Then
                    'Disabled output
                    SetIPInTextBoxes()
                ElseIf Base.Value Is Nothing Then
                    Me.EnabledTextBoxes = False
                    SetIPInTextBoxes()
                Else
                    'Get and set the display text
                    Me.EnabledTextBoxes = True
                    Dim Val As String = Base.Value.ToString
                    If Val = "-" Then
                        SetIPInTextBoxes(m_IPZero)
                    Else
                        SetIPInTextBoxes(Val)
                    End If
                End If
                ' Runs after the text is set so the color reflects the edited state Base reports
                ' after this redraw.
                UpdateTextBoxesBackColor()
            End If
        Catch
        End Try
    End Sub
#End Region

    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
			' Setting Text inside this handler raises TextChanged again at once, so the nested
			' call runs these same checks on the new text before this call continues.
			Dim valrevexTextBox As TextBox = CType(sender, TextBox)
			Dim bTextChanged As Boolean = False

			' check if largest than 255
			If Val(valrevexTextBox.Text) > 255 Then
				' set largest possible value
				valrevexTextBox.Text = "255"
				bTextChanged = True
			End If

			' drop leading zeros, e.g. "05" becomes "5"
			If valrevexTextBox.Text.Length > 1 AndAlso valrevexTextBox.Text.StartsWith("0") Then
				valrevexTextBox.Text = Val(valrevexTextBox.Text).ToString
				valrevexTextBox.SelectionStart = valrevexTextBox.Text.Length
			End If

			' Three digits is the most a part can hold, so focus moves on; from Quad4
			' SelectNextTextBox does nothing.
			If valrevexTextBox.Text.Length = 3 Then
				SelectNextTextBox(valrevexTextBox.Name)
				bTextChanged = True
			ElseIf valrevexTextBox.Text.Length > 0 Then
				bTextChanged = True
			Else
				' A cleared box becomes "0". The nested TextChanged call stores that value, so
				' this call does not set bTextChanged itself.
				valrevexTextBox.Text = "0"
				valrevexTextBox.SelectAll()
			End If

			If bTextChanged Then
				' The whole four-part string is stored, not just this box, so Base.Value always
				' reflects all four boxes.
				Base.Value = Me.GetIPFromTextBoxes()
				RaiseEvent OnValueChange()
			End If

			Me.UpdateTextBoxesBackColor()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Nothing or "" leaves all four boxes empty. With the handlers removed, clearing a box is not
    ''' turned into "0" and the new text does not write back to Base.Value or raise OnValueChange.
    ''' </summary>
    Private Sub SetIPInTextBoxes(Optional ByVal IP As String = Nothing)
        Try
            ' remove event handler
            RemoveHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad4.TextChanged, AddressOf valrevexTextChanged

            ' clean text fields
            Quad1.Text = ""
            Quad2.Text = ""
            Quad3.Text = ""
            Quad4.Text = ""
            If IP IsNot Nothing AndAlso IP <> "" Then
                ' check if there is valid IP address
                Dim sQuad(3) As String
                If IsIPAddress(IP, sQuad) = True Then
                    ' set the ip parts in text boxes
                    Quad1.Text = sQuad(0)
                    Quad2.Text = sQuad(1)
                    Quad3.Text = sQuad(2)
                    Quad4.Text = sQuad(3)
                End If
            End If
            'Handle the TextChanged for the valrevexIP text boxes
            AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' One color is computed from GetBackColor and applied to all four boxes so the parts look like
    ''' a single field.
    ''' </summary>
    Private Sub UpdateTextBoxesBackColor()
        Try
            Dim backColor As Color = Me.GetBackColor

            Quad1.BackColor = backColor
            Quad2.BackColor = backColor
            Quad3.BackColor = backColor
            Quad4.BackColor = backColor
            backColor = Nothing

        Catch
        End Try
    End Sub

    Private Sub valrevexTextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' "." or Enter moves to the next part without inserting the character; backspace and
            ' digits pass, and every other typed key is dropped.
            If e.KeyChar = "." Or e.KeyChar = ChrW(13) Then
                Dim valrevexTextBox As TextBox = CType(sender, TextBox)
                SelectNextTextBox(valrevexTextBox.Name)
                e.Handled = True
            ElseIf ((e.KeyChar < "0") Or (e.KeyChar > "9")) AndAlso e.KeyChar <> ChrW(8) Then
                e.Handled = True
            End If

        Catch
        End Try
    End Sub

    Private Sub valrevexTextBoxEnter(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim valrevexTextBox As TextBox = CType(sender, TextBox)
            valrevexTextBox.SelectAll()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The match is on the Name text, so renaming a box in the designer stops focus from moving on
    ''' out of it.
    ''' </summary>
    Private Sub SelectNextTextBox(ByVal myTextBoxName As String)
        Try
            Select Case myTextBoxName
                Case "Quad1"
                    Quad2.Focus()
                    Quad2.SelectAll()
                Case "Quad2"
                    Quad3.Focus()
                    Quad3.SelectAll()
                Case "Quad3"
                    Quad4.Focus()
                    Quad4.SelectAll()
            End Select
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Entering the control or any of its boxes or labels marks the mouse as over it and publishes
    ''' help text; only the control's own MouseLeave clears the help.
    ''' </summary>
    Private Sub valrevexIPAddressMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, Quad1.MouseEnter, Quad2.MouseEnter, Quad3.MouseEnter, Quad4.MouseEnter, Label1.MouseEnter, Label2.MouseEnter, Label3.MouseEnter
        Try
            Base.isMouseOver = True
            GetHelp()
        Catch
        End Try
    End Sub

    Private Sub valrevexIPAddressMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        Try
            Base.isMouseOver = False
            RaiseEvent OnHelpDescriptionChange("")
        Catch
        End Try
    End Sub

    Private Sub GetHelp()
        Try
            Dim HelpText As String = ""
            ' The help text depends on the current value, so it is fetched fresh on each mouse
            ' entry rather than cached.
            If Me.valrevexDisableText Then
                HelpText = "Disabled"
            Else
                HelpText = Base.GetHelp(Base.Value)
            End If

            ' An empty help text raises no event, so whatever description was shown before stays
            ' in place.
            If HelpText <> "" Then
                RaiseEvent OnHelpDescriptionChange(HelpText)
            End If
        Catch ex As Exception
            RaiseEvent PassError(ex, Me.Name & ".GetHelp")
        End Try
    End Sub

    Protected Overrides Sub OnGotFocus(ByVal e As System.EventArgs)
        MyBase.OnGotFocus(e)
        Try
            ' A read-only control passes focus on to the next tab stop of its top-level form,
            ' wrapping at the end; with no top-level control the call throws and the catch ignores
            ' it.
            If Base.IsReadOnly Then
                Dim Parent As System.Windows.Forms.Control
                Parent = Me.TopLevelControl
                Parent.SelectNextControl(Me, True, True, True, True)
            End If
        Catch
        End Try
    End Sub

End Class
