Option Explicit On
Option Strict On

Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
''' <summary>
''' Panel for entering a MAC address in six hex fields plus an optional VLAN ID; it reports the
''' result through events and does not add anything itself.
''' </summary>
Public Class gbeAddressToAdd

#Region " Constants and Structures "

    ''' <summary>
    ''' Last address read from the fields or passed to SelectedMacAddress, and the value the Add
    ''' button reports; it stays "" until either happens.
    ''' </summary>
    Private MacAddr As String = ""
    Private m_EditMode As Boolean = False
    ''' <summary>
    ''' Returned when Quad1 is empty or the fields cannot be read.
    ''' </summary>
    Private Const m_MacZero As String = "0:0:0:0:0:0"
    Private m_ShowVid As Boolean = False

#End Region

#Region " Initialization "
    ' *****************************************************************************
    ' Sub: 	New()
    '
    ' Abstract: Initializes controls on control
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Public Sub New()
        ' TextChanged is wired only after InitializeComponent, so the designer's initial "0" text
        ' does not run the field logic.
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

        'Set up our event handlers
        AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad5.TextChanged, AddressOf valrevexTextChanged
        AddHandler Quad6.TextChanged, AddressOf valrevexTextChanged

        ' Entering or double-clicking a field selects its text, so typing replaces it.
        AddHandler Quad1.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad2.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad3.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad4.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad5.Enter, AddressOf valrevexTextBoxEnter
        AddHandler Quad6.Enter, AddressOf valrevexTextBoxEnter

        AddHandler Quad1.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad2.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad3.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad4.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad5.DoubleClick, AddressOf valrevexTextBoxEnter
        AddHandler Quad6.DoubleClick, AddressOf valrevexTextBoxEnter

        AddHandler Quad1.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad2.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad3.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad4.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad5.KeyPress, AddressOf valrevexTextBoxKeyPress
        AddHandler Quad6.KeyPress, AddressOf valrevexTextBoxKeyPress

    End Sub

#End Region

#Region " Properties "
    ' *****************************************************************************
    ' Property: SelectedMacAddress
    '
    ' Abstract:
    ' Set/get selected mac address
    '
    ' Summary:
    '
    ' Inputs: Mac Address
    '
    ' Returns:Mac Address
    '
    ' *****************************************************************************
    Public Property SelectedMacAddress() As String
        Get
            ' Letters keep the case they were typed in, because the key filter upper-cases only
            ' its own copy, so the value is upper-cased on the way out.
            Return MacAddr.ToUpper
        End Get
        Set(ByVal Value As String)
            ' Any failure while filling the fields is swallowed, and the stored value is kept.
            Try
                MacAddr = Value
                Call SetMacInTextBoxes(MacAddr)
            Catch ex As Exception
                'Nothing to do here
            End Try
        End Set
    End Property

    ' *****************************************************************************
    ' Property: EditMode
    '
    ' Abstract:
    ' Set/get whether the control edits an existing address
    '
    ' Summary:
    '
    ' Inputs: Edit mode flag
    '
    ' Returns:Edit mode flag
    '
    ' *****************************************************************************
    Public Property EditMode() As Boolean
        Get
            Return m_EditMode
        End Get
        Set(ByVal Value As Boolean)
            m_EditMode = Value
        End Set
    End Property

    ' *****************************************************************************
    ' Property: ShowQvid
    '
    ' Abstract:
    ' Shows or hides the VLAN ID entry
    '
    ' Summary:
    '
    ' Inputs: True to show the VLAN ID entry
    '
    ' Returns:Whether the VLAN ID entry is shown
    '
    ' *****************************************************************************
    Public Property ShowQvid() As Boolean
        Get
            Return m_ShowVid
        End Get
        Set(ByVal Value As Boolean)
            m_ShowVid = Value
            If Value Then
                lblTitle.Text = "Enter Static MAC Address and QVLAN"
                ' Cancel always sits 106 pixels right of Add: 54/160 with the VLAN box, 14/120
                ' without. Until this is set, the designer layout (width 296, VLAN hidden)
                ' applies.
                cmdAdd.Left = 54
                cmdCancel.Left = cmdAdd.Left + 106
                lblQvid.Visible = True
                Qvid.Visible = True
                Me.Width = 296
            Else
                lblTitle.Text = "Enter Static MAC Address"
                cmdAdd.Left = 14
                cmdCancel.Left = cmdAdd.Left + 106
                lblQvid.Visible = False
                Qvid.Visible = False
                Me.Width = 220
            End If
        End Set
    End Property


    ' *****************************************************************************
    ' Property: SelectedQvid
    '
    ' Abstract:
    ' Set/get selected VLAN ID
    '
    ' Summary:
    '
    ' Inputs: VLAN ID
    '
    ' Returns:VLAN ID
    '
    ' *****************************************************************************
    Public Property SelectedQvid() As String
        Get
            ' Returns the whole number as text, e.g. "100".
            Return Qvid.Value.ToString
        End Get
        Set(ByVal Value As String)
            ' Value must convert with CInt and lie in the designer range 1..4000; otherwise the
            ' exception reaches the caller.
            Qvid.Value = CInt(Value)
        End Set
    End Property

#End Region

#Region " Event Declarations "

    Public Event OnValueChange(ByVal MacAddr As String, ByVal Qvid As Integer)
    Public Event OnHelpDescriptionChange(ByVal HelpDesc As String)
    ''' <summary>
    ''' Raised only by the mouse-enter handlers, when a help-text handler throws.
    ''' </summary>
    Public Event PassError(ByVal ex As System.Exception, ByVal Comment As String)
    Public Event OnAddCancelled()

#End Region

#Region "General methods"

    ' *****************************************************************************
    ' Sub: 	valrevexTextChanged
    '
    ' Abstract: Handles textchange setting events for mac address quads
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub valrevexTextChanged(ByVal sender As Object, ByVal e As System.EventArgs)
        Try
            Dim TxtBox As TextBox = CType(sender, TextBox)
            Dim ValidAddr As Boolean = False

            'Lets make sure that we got our expected values entered.
            If Val("&H" & TxtBox.Text.ToUpper) > 255 Then
                ' A third hex digit can exceed one byte, e.g. "1A3" is 419, so the field is
                ' clamped to FF. This assignment raises TextChanged again, and that pass sees two
                ' characters and moves to the next field.
                TxtBox.Text = "FF"
                ValidAddr = True
            End If


            ' Three digits that still fit, such as "0FF", are kept as typed.
            If TxtBox.Text.Length = 2 Then
                'Auto move to the next textbox
                Call SelectNextTextBox(TxtBox.Name)
                ValidAddr = True
            ElseIf TxtBox.Text.Length > 0 Then
                ValidAddr = True
            Else
                ' Clearing a field puts "00" back. The nested TextChanged pass this triggers moves
                ' focus on and stores the address, so ValidAddr stays False here.
                TxtBox.Text = "00"
                TxtBox.SelectAll()
            End If

            If ValidAddr Then
                ' Joins the fields as typed, e.g. "0a","1B","2C","3D","4E","5F" gives
                ' "0a:1B:2C:3D:4E:5F".
                MacAddr = GetMacFromTextBoxes()
            End If
            Call UpdateTextBoxesBackColor()
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	SetMacInTextBoxes
    '
    ' Abstract: sets mac address into the mac address textboxes
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub SetMacInTextBoxes(Optional ByVal Mac As String = Nothing)
        Try
            'Get rid of the event handlers
            RemoveHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad4.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad5.TextChanged, AddressOf valrevexTextChanged
            RemoveHandler Quad6.TextChanged, AddressOf valrevexTextChanged

            ' The fields stay empty when Mac is Nothing, empty or not a valid address, yet MacAddr
            ' still holds the passed value.
            Quad1.Text = ""
            Quad2.Text = ""
            Quad3.Text = ""
            Quad4.Text = ""
            Quad5.Text = ""
            Quad6.Text = ""

            If Not Mac Is Nothing AndAlso Mac <> "" Then
                Dim sQuad(5) As String
                ' sQuad may be partly filled when this returns False, so it is read only on True.
                If IsMacAddress(Mac, sQuad) Then
                    Quad1.Text = sQuad(0)
                    Quad2.Text = sQuad(1)
                    Quad3.Text = sQuad(2)
                    Quad4.Text = sQuad(3)
                    Quad5.Text = sQuad(4)
                    Quad6.Text = sQuad(5)
                End If
            End If

            'Set up our event handlers
            AddHandler Quad1.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad2.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad3.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad4.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad5.TextChanged, AddressOf valrevexTextChanged
            AddHandler Quad6.TextChanged, AddressOf valrevexTextChanged
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	UpdateTextBoxesBackColor
    '
    ' Abstract: Set backcolor to all subitem textboxes to the backcolor of gbeAddressToAdd
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub UpdateTextBoxesBackColor()
        Try
            Dim MyColor As Drawing.Color = Me.BackColor

            Quad1.BackColor = MyColor
            Quad2.BackColor = MyColor
            Quad3.BackColor = MyColor
            Quad4.BackColor = MyColor
            Quad5.BackColor = MyColor
            Quad6.BackColor = MyColor
            MyColor = Nothing
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	valrevexTextBoxKeyPress
    '
    ' Abstract:
    ' Handles text box key press event for qudas 1-6
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub valrevexTextBoxKeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        Try
            ' The upper-cased copy lets a-f pass the check below; e.KeyChar itself is unchanged.
            Dim KeyAscii As Char = UCase(e.KeyChar)

            ' ":" and Enter act as separators and are never inserted; in Quad6 they are swallowed
            ' and focus stays.
            If KeyAscii = ":" Or KeyAscii = ControlChars.Cr Then
                'Auto move to the next textbox
                Dim TxtBox As TextBox = CType(sender, TextBox)
                Call SelectNextTextBox(TxtBox.Name)
                e.Handled = True
                Exit Sub
            End If

            ' And binds tighter than Or, so only 0-9, A-F and backspace get through; other control
            ' keys fall below "0" and are rejected.
            If (KeyAscii < "0" Or KeyAscii > "F" Or KeyAscii > "9" And KeyAscii < "A") AndAlso e.KeyChar <> Chr(8) Then
                e.Handled = True
            End If
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	valrevexTextBoxEnter
    '
    ' Abstract: Handles text box enter event for quads 1-6
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub valrevexTextBoxEnter(ByVal sender As Object, ByVal e As EventArgs)
        Try
            'Lets get a reference to the current text box to save a lot of typing.
            Dim TxtBox As TextBox = CType(sender, TextBox)
            TxtBox.SelectAll()
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	SelectNextTextBox
    '
    ' Abstract:
    ' Tab to the next textbox and select all text
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub SelectNextTextBox(ByVal myTextBoxName As String)
        Try
            ' Matched by control name, so renaming a field breaks the move; Quad6 has no next
            ' field.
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
                Case "Quad4"
                    Quad5.Focus()
                    Quad5.SelectAll()
                Case "Quad5"
                    Quad6.Focus()
                    Quad6.SelectAll()
            End Select
        Catch

        End Try
    End Sub

    ' *****************************************************************************
    ' Private Function:GetMacFromTextBoxes
    '
    ' Abstract:
    ' Returns the mac address in the address entry fields as a string
    '
    ' Summary:
    '
    ' Inputs:None
    '
    ' Returns:Mac Address inf textboxes as string
    '
    ' *****************************************************************************
    Private Function GetMacFromTextBoxes() As String
        Try
            ' An empty Quad1 yields the all-zero address even if later fields hold text.
            If Quad1.Text = "" Then Return m_MacZero

            Dim MacMac As String = ""
            MacMac = Quad1.Text & ":"
            MacMac &= Quad2.Text & ":"
            MacMac &= Quad3.Text & ":"
            MacMac &= Quad4.Text & ":"
            MacMac &= Quad5.Text & ":"
            MacMac &= Quad6.Text
            Return MacMac
        Catch
            Return m_MacZero
        End Try
    End Function

    ' *****************************************************************************
    ' Private Function:IsMacAddress
    '
    ' Abstract:
    ' Determines if the incoming array is a proper mac address
    '
    ' Summary:
    '
    ' Inputs:Mac Address String
    '
    ' Returns:Boolean
    '
    ' *****************************************************************************
    Private Function IsMacAddress(ByVal Mac As String, ByRef sQuad() As String) As Boolean
        Dim bReturnVal As Boolean = True
        Try
            Dim sSeg As String = Nothing
            Dim sFlag() As String

            ' Six slots, one per field.
            ReDim sFlag(5)
            sFlag(0) = ""
            Dim i5 As Integer = 0

            ' Splits on ":". A sixth colon indexes sFlag(6) and fewer than five leave Nothing
            ' slots; both throw and end in False.
            For i As Integer = 1 To Mac.Length
                If Mid(Mac, i, 1) = ":" Then
                    i5 += 1
                    sFlag(i5) = ""
                Else
                    sFlag(i5) &= Mid(Mac, i, 1)
                End If
            Next

            For i6 As Integer = 0 To 5
                sSeg = sFlag(i6)
                ' Each part needs at least two characters; a single digit makes Chars(1) throw, so
                ' "A:B:C:D:E:F" is rejected.
                If Not (Uri.IsHexDigit(sSeg.Chars(0)) And Uri.IsHexDigit(sSeg.Chars(1))) Then
                    bReturnVal = False
                End If

                ' Parts must be 0..255, e.g. "FFF" (4095) fails.
                If Val("&H" & sFlag(i6)) < 0 Or Val("&H" & sFlag(i6)) > 255 Then
                    bReturnVal = False
                Else
                    sQuad(i6) = sFlag(i6)
                End If
            Next i6
        Catch
            bReturnVal = False
        End Try
        Return bReturnVal
    End Function

#End Region

#Region " Control Events "

    ' *****************************************************************************
    ' Sub: 	AddrToAdd_Click
    '
    ' Abstract:
    ' Raises the OnValueChange event that will trigger app to add address to list
    '
    ' Summary:
    ' 
    '
    ' *****************************************************************************
    Private Sub AddrToAdd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.Click
        ' Sends the stored text without upper-casing, and the VLAN value even when it is hidden (1
        ' by default).
        RaiseEvent OnValueChange(MacAddr, CInt(Qvid.Value))
    End Sub

    ' *****************************************************************************
    ' Sub: 	Cancel_Click
    '
    ' Abstract: Cancel cutton click event
    '
    ' Summary: Makes control invisible and fires OnAddCancelled event
    '
    ' *****************************************************************************
    Private Sub Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.Click
        ' The Parent is hidden, not this control, so a Parent must exist; it is already hidden
        ' when OnAddCancelled handlers run.
        Me.Parent.Visible = False
        RaiseEvent OnAddCancelled()
    End Sub

    ' *****************************************************************************
    ' Sub: 	valrevexMacAddressMouseEnter
    '
    ' Abstract:
    ' Handles mousing over text boxes and raises the OnHelpDescriptionChange event
    '
    ' Summary:
    ' This is used by the app to set a help description in a text box or other object
    ' outside this control to give a help description of what we are mousing over.
    '
    ' *****************************************************************************
    Private Sub valrevexMacAddressMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseEnter, Quad1.MouseEnter, _
     Quad2.MouseEnter, Quad3.MouseEnter, Quad4.MouseEnter, Quad5.MouseEnter, Quad6.MouseEnter
        Try
            ' Exceptions thrown by handlers of the help event surface here and are forwarded
            ' through PassError.
            RaiseEvent OnHelpDescriptionChange("MAC Address to be added to the MAC table")
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".MacAddrEnter")
        End Try
    End Sub
    Private Sub AddMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdAdd.MouseEnter
        Dim HelpDesc As String
        Try
            ' EditMode changes only this help wording.
            If m_EditMode Then
                HelpDesc = "Click to edit selected MAC address"
            Else
                HelpDesc = "Click to add MAC address to MAC table"
            End If
            RaiseEvent OnHelpDescriptionChange(HelpDesc)
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".AddrEnter")
        End Try
    End Sub

    Private Sub CancelMouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdCancel.MouseEnter
        Try
            RaiseEvent OnHelpDescriptionChange("Click to cancel MAC Address Add operation")
        Catch ex As Exception
            RaiseEvent PassError(ex, Name & ".CancelEnter")
        End Try
    End Sub

    ' *****************************************************************************
    ' Sub: 	xxMouseLeave
    '
    ' Abstract: 
    ' Handles mousing away from text boxes and raises the OnHelpDescriptionChange event
    ' to a blank string.
    '
    ' Summary:
    ' This is used by the app to set a help description in a text box or other object
    ' outside this control to give a help description of what we are mousing over.
    '
    ' *****************************************************************************
    Private Sub xxMouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     Quad1.MouseLeave, Quad2.MouseLeave, Quad3.MouseLeave, Quad4.MouseLeave, Quad5.MouseLeave, _
     Quad6.MouseLeave
        Try
            ' Only the fields clear the help text on leave; the buttons and the panel do not.
            RaiseEvent OnHelpDescriptionChange("")
        Catch

        End Try
    End Sub

#End Region

    ''' <summary>
    ''' Focuses the first field with its text selected, ready to type over.
    ''' </summary>
    Public Sub FirstField()
        Quad1.Focus()
        Quad1.SelectAll()
    End Sub
End Class
End Namespace
