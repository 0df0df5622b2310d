' Combines a text box and a domain up-down into one control whose text can be typed, spun or
' paged, with "-" standing for no value. The text box, the up-down and the control's own Text are
' kept equal by change handlers that copy only when a value differs, which keeps the updates from
' looping. A number v maps to up-down index Items.Count-1-v, so larger numbers sit at smaller
' indexes. Child keyboard, mouse, focus and validation events are raised again as the control's
' own, and every handler swallows its exceptions.
Imports VALREVEX.VALREVEX
Namespace Global.VALREVEX
Public Class qvUpDown
    Inherits System.Windows.Forms.UserControl
    ''' <summary>
    ''' Snapshot of the text taken on click, enter and validation; Esc restores it.
    ''' </summary>
    Private tempText As String = ""
    ''' <summary>
    ''' These two flags track which child the mouse is over, so the children's separate enter and
    ''' leave events become one pair for the whole control.
    ''' </summary>
    Private overText As Boolean = False
    Private overUpDown As Boolean = False
    Private udalign As System.Windows.Forms.LeftRightAlignment = LeftRightAlignment.Right
#Region "Designer Properties"
    ''' <summary>
    ''' The getter reads only the text box, while the setter applies the style to both children so
    ''' they match.
    ''' </summary>
    Public Property BorderStyle() As System.Windows.Forms.BorderStyle
        Get
            Return TextBox1.BorderStyle
        End Get
        Set(ByVal Value As System.Windows.Forms.BorderStyle)
            TextBox1.BorderStyle = Value
            DomainUpDown1.BorderStyle = Value
        End Set
    End Property
    ''' <summary>
    ''' This is the up-down's live collection; the number-to-index mapping uses its Count, so adding
    ''' or removing items shifts which index each number selects.
    ''' </summary>
    Public ReadOnly Property Items() As System.Windows.Forms.DomainUpDown.DomainUpDownItemCollection
        Get
            Return DomainUpDown1.Items
        End Get
    End Property
    ''' <summary>
    ''' Setting this changes the up-down text, and the up-down TextChanged handler then selects
    ''' again by the mirrored index of that text and copies it to the text box and Text.
    ''' </summary>
    Public Property SelectedIndex() As Integer
        Get
            Return DomainUpDown1.SelectedIndex
        End Get
        Set(ByVal Value As Integer)
            DomainUpDown1.SelectedIndex = Value
        End Set
    End Property
    Public Property SelectedItem() As Object
        Get
            Return DomainUpDown1.SelectedItem
        End Get
        Set(ByVal Value As Object)
            DomainUpDown1.SelectedItem = Value
        End Set
    End Property
    Property TextAlign() As System.Windows.Forms.HorizontalAlignment
        Get
            Return TextBox1.TextAlign
        End Get
        Set(ByVal Value As System.Windows.Forms.HorizontalAlignment)
            TextBox1.TextAlign = Value
        End Set
    End Property
    Property TextBackColor() As System.Drawing.Color
        Get
            Return TextBox1.BackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            TextBox1.BackColor = Value
        End Set
    End Property
    ''' <summary>
    ''' The setter only moves the children according to their current widths; the Resize handler
    ''' also reads the stored alignment when it lays them out.
    ''' </summary>
    Property UpDownAlign() As System.Windows.Forms.LeftRightAlignment
        Get
            Return udalign
        End Get
        Set(ByVal Value As System.Windows.Forms.LeftRightAlignment)
            udalign = Value
            If udalign = LeftRightAlignment.Right Then
                TextBox1.Left = 1
                DomainUpDown1.Left = TextBox1.Width + 1
            Else
                DomainUpDown1.Left = 1
                TextBox1.Left = DomainUpDown1.Width + 1
            End If
        End Set
    End Property
#End Region
#Region "Public"
    ''' <summary>
    ''' Caret position within the text box.
    ''' </summary>
    Public ReadOnly Property TextIdx() As Integer
        Get
            Return TextBox1.SelectionStart
        End Get
    End Property
    Public Sub Select1(ByVal start As Integer, ByVal len As Integer)
        TextBox1.Select(start, len)
    End Sub
#End Region
#Region "TextBox1"
    Private Sub TextBox1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Click
        Try
            tempText = TextBox1.Text
            MyBase.OnClick(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Enter
        '
        ' Update tempText - to know which control Text value to save if Esc key pressed
        '
        Try
            tempText = TextBox1.Text
            MyBase.OnEnter(e)
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Every key is finally raised again as the control's KeyDown with the same arguments, after
    ''' the cases below have set Handled.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown
        '
        ' Handle key press
        ' Let keypress pass - needed for what key is pressed
        '
        Dim pgSize As Integer
        Try
            Select Case e.KeyCode
                ' Restoring goes through the up-down, so its TextChanged handler carries the saved
                ' text on to the text box and Text.
                Case Keys.Escape '27
                    '
                    ' Permit Esc key to go back to tempText
                    '
                    DomainUpDown1.Text = tempText
                    ' Select(0, 0) removes any selection and puts the caret at the start.
                    TextBox1.Select(0, 0)
                    e.Handled = True
                Case Keys.Space '32
                    DomainUpDown1.Text = "-"
                    TextBox1.Select(0, 0)
                    e.Handled = True
                Case Keys.Up
                    DomainUpDown1.UpButton()
                    e.Handled = True
                Case Keys.Down
                    DomainUpDown1.DownButton()
                    e.Handled = True
                Case Keys.PageDown
                    Try
                        ' The page size is 100, or 1000 with Shift. With 100, a value of 250
                        ' becomes 150, while 100 or less becomes "-", so a step down never gives
                        ' less than 1.
                        If e.Shift Then pgSize = 1000 Else pgSize = 100
                        If TextBox1.Text <> "" AndAlso TextBox1.Text <> "-" Then
                            Dim i As Integer = Integer.Parse(TextBox1.Text)
                            If i < pgSize + 1 Then
                                DomainUpDown1.Text = "-"
                            Else
                                DomainUpDown1.Text = (i - pgSize).ToString
                            End If
                        Else
                            DomainUpDown1.Text = "-"
                        End If
                    Catch ex As Exception
                        DomainUpDown1.Text = "-"
                    End Try
                    e.Handled = True
                Case Keys.PageUp
                    Try
                        If e.Shift Then pgSize = 1000 Else pgSize = 100
                        If TextBox1.Text <> "" AndAlso TextBox1.Text <> "-" Then
                            Dim i As Integer = Integer.Parse(TextBox1.Text)
                            ' Paging up stops at the top value Items.Count-1: with 501 items and a
                            ' page of 100, 450 becomes 500 and 300 becomes 400. An empty, "-" or
                            ' unparsable value jumps to the page size itself.
                            If i > DomainUpDown1.Items.Count - 1 - pgSize Then
                                DomainUpDown1.Text = (DomainUpDown1.Items.Count - 1).ToString
                            Else
                                DomainUpDown1.Text = (i + pgSize).ToString
                            End If
                        Else
                            DomainUpDown1.Text = pgSize.ToString
                        End If
                    Catch ex As Exception
                        DomainUpDown1.Text = pgSize.ToString
                    End Try
                    e.Handled = True
                ' Digits, minus and Shift keys are marked handled before being raised again, so
                ' the control's KeyDown subscribers see them as already handled.
                Case Keys.D0 To Keys.D9, Keys.NumPad0 To Keys.NumPad9, Keys.Subtract  'Hold off handing these
                    e.Handled = True
                Case Keys.Shift, Keys.ShiftKey, Keys.LShiftKey, Keys.RShiftKey  'Hold off handing these
                    e.Handled = True
                ' Enter is set as unhandled on purpose, so the control's KeyDown subscribers can
                ' act on it.
                Case Keys.Enter  'pass to parent
                    e.Handled = False
                Case Else
                    'set for normal processing
            End Select
            MyBase.OnKeyDown(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        Try
            MyBase.OnKeyPress(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.Leave
        'overText and overUpDown set seperately in MouseLeave & MouseEnter events
        Try
            MyBase.OnLeave(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        '
        ' Refresh text
        '
        Try
            ' With 101 items, typing 30 selects index 70, and a value above Items.Count-1 clamps
            ' to index 0. A negative or unparsable value throws on the index or the parse, and the
            ' raw text is copied to the up-down instead.
            If DomainUpDown1.Text <> TextBox1.Text Then
                '
                ' Note: TextBox: A larger value will mean a smaller index
                '       DomainUpDown: A larger value will mean a larger index
                '
                Try
                    If TextBox1.Text <> "" AndAlso TextBox1.Text <> "-" Then
                        '
                        ' Valid value - try update to cDomainUpDown
                        '
                        Dim i As Integer = Math.Max(0, DomainUpDown1.Items.Count - 1 - Integer.Parse(TextBox1.Text))
                        DomainUpDown1.SelectedIndex = i
                    Else
                        '
                        ' TextBox set to "-" - display
                        '
                        DomainUpDown1.Text = TextBox1.Text
                    End If
                Catch ex As Exception
                    '
                    ' Invalid value
                    '
                    DomainUpDown1.Text = TextBox1.Text
                End Try
            End If
            ' Setting MyBase.Text runs the OnTextChanged override, which finds both children
            ' already equal; the explicit base call then raises the control's TextChanged event.
            If MyBase.Text <> TextBox1.Text Then
                '
                ' Set cDomainUpDown Text
                '
                MyBase.Text = TextBox1.Text
                MyBase.OnTextChanged(e)
            End If
        Catch
        End Try
    End Sub
    Private Sub TextBox1_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseEnter
        '
        ' Allow MouseEnter from either TextBox1 or DomainUpDown
        '
        Try
            overText = True
            ' Clearing overUpDown means the next move over the up-down raises MouseEnter again.
            overUpDown = False
            MyBase.OnMouseEnter(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.MouseLeave
        '
        ' Permit MouseLeave from either TextBox1 or DomainUpDown
        '
        Try
            overText = False
            MyBase.OnMouseLeave(e)
        Catch
        End Try
    End Sub
    Private Sub TextBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles TextBox1.MouseMove
        '
        ' Send MouseMove to cDomainUpDown
        '
        Try
            MyBase.OnMouseMove(e)
        Catch
        End Try
    End Sub
#End Region
#Region "DomainUpDown1"
    Private Sub DomainUpDown1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.Click
        Try
            MyBase.OnClick(e)
        Catch
        End Try
    End Sub
    Private Sub DomainUpDown1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DomainUpDown1.MouseMove
        '
        ' Send MouseMove to cDomainUpDown
        '
        Try
            ' Up-down coordinates are shifted by its Left so that subscribers get X relative to
            ' the whole control; Y is passed unchanged.
            Dim es As New System.Windows.Forms.MouseEventArgs(e.Button, e.Clicks, e.X + DomainUpDown1.Left, e.Y, e.Delta)
            ' The first move over the up-down stands in for its MouseEnter, with the mouse
            ' arguments passed to OnMouseEnter.
            If Not overUpDown Then
                overUpDown = True
                MyBase.OnMouseEnter(es)
            Else
                MyBase.OnMouseMove(es)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Handles the control's own MouseLeave, which the child handlers also raise. The flags are
    ''' cleared before raising it again, so the re-entrant call finds both False and stops.
    ''' </summary>
    Private Sub valrevexUpDown_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.MouseLeave
        '
        ' When leave - set no focus
        '
        Try
            If overUpDown Or overText Then
                overUpDown = False
                overText = False
                MyBase.OnMouseLeave(e)
            End If
        Catch
        End Try
    End Sub
    Private Sub DomainUpDown1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.TextChanged
        '
        ' Refresh text
        '
        Try
            Try
                If DomainUpDown1.Text <> "" AndAlso DomainUpDown1.Text <> "-" Then
                    ' Unlike the text-box path, this index is not clamped; an out-of-range or
                    ' unparsable value leaves the selection as it was, because the exception is
                    ' swallowed.
                    Dim i As Integer = DomainUpDown1.Items.Count - 1 - Integer.Parse(DomainUpDown1.Text)
                    DomainUpDown1.SelectedIndex = i
                End If
            Catch ex As Exception
            End Try
            ' Copying into the text box fires its TextChanged, which finds the up-down already
            ' equal and does not copy back.
            If TextBox1.Text <> DomainUpDown1.Text Then
                TextBox1.Text = DomainUpDown1.Text
            End If
            If MyBase.Text <> DomainUpDown1.Text Then
                MyBase.Text = DomainUpDown1.Text
                MyBase.OnTextChanged(e)
            End If
        Catch
        End Try
    End Sub
    Private Sub DomainUpDown1_Validating(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DomainUpDown1.Validating
        Try
            MyBase.OnValidating(e)
        Catch
        End Try
    End Sub
    Private Sub DomainUpDown1_Validated(ByVal sender As Object, ByVal e As System.EventArgs) Handles DomainUpDown1.Validated
        '
        ' Update tempText - to know which control Text has been validated
        '
        Try
            ' The validated text becomes the new value that Esc restores.
            tempText = TextBox1.Text
            MyBase.OnValidated(e)
        Catch
        End Try
    End Sub
#End Region
#Region "Private Subroutines"
    ''' <summary>
    ''' Accepts a whole number from 1 to Items.Count-1, or unparsable text ending in "-": "0" gives
    ''' False and "x-" gives True. For Nothing, both checks throw and the outer Catch leaves the
    ''' default False.
    ''' </summary>
    Private Function ValidVlan(ByVal Setting As String) As Boolean
        Try
            Dim Valid As Boolean = True
            Try
                Dim i As Integer = Integer.Parse(Setting)
                If i < 1 Or i > (DomainUpDown1.Items.Count - 1) Then Valid = False
            Catch ex As Exception
                If Not Setting.EndsWith("-") Then Valid = False
            End Try
            ValidVlan = Valid
        Catch
        End Try
    End Function
    Private Sub valrevexUpDown_BackColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.BackColorChanged
        Try
            TextBox1.BackColor = MyBase.BackColor
            DomainUpDown1.BackColor = MyBase.BackColor
        Catch
        End Try
    End Sub
    Private Sub valrevexUpDown_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.EnabledChanged
        Try
            DomainUpDown1.Enabled = Enabled
            TextBox1.Enabled = Enabled
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Only the text box follows the control's font; the up-down font is set from the height in the
    ''' Resize handler.
    ''' </summary>
    Private Sub valrevexUpDown_FontChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.FontChanged
        Try
            TextBox1.Font = MyBase.Font
        Catch
        End Try
    End Sub
    Private Sub valrevexUpDown_ForeColorChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.ForeColorChanged
        Try
            TextBox1.ForeColor = MyBase.ForeColor
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Runs when Text is set on the control and syncs both children. It does not call the base
    ''' method, so the TextChanged event comes only from the child handlers' explicit calls.
    ''' </summary>
    Protected Overrides Sub OnTextChanged(ByVal e As System.EventArgs)
        Try
            If DomainUpDown1.Text <> MyBase.Text Then
                Try
                    If MyBase.Text <> "" AndAlso MyBase.Text <> "-" Then
                        ' This uses the same mirrored mapping without clamping; a failed parse or
                        ' an out-of-range index falls back to copying the raw text.
                        Dim i As Integer = DomainUpDown1.Items.Count - 1 - Integer.Parse(MyBase.Text)
                        DomainUpDown1.SelectedIndex = i
                    Else
                        DomainUpDown1.Text = MyBase.Text
                    End If
                Catch ex As Exception
                    DomainUpDown1.Text = MyBase.Text
                End Try
            End If
            If TextBox1.Text <> MyBase.Text Then
                TextBox1.Text = MyBase.Text
            End If
        Catch
        End Try
    End Sub
    Private Sub valrevexUpDown_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Try
            TextBox1.Height = Height
            ' The up-down font size in points is (Height-8)/1.5 rounded to an Integer, so Height
            ' 20 gives 8. At Height 8 or less the size is not positive, the Font constructor
            ' throws, and the rest of the layout is skipped.
            Dim fHeight As Integer = ((Height - 8) / 1.5)
            DomainUpDown1.Font = New System.Drawing.Font("Tahoma", fHeight, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
            ' Below 22 pixels wide only the up-down shows. Otherwise the up-down is 20 pixels wide
            ' and the text box gets the width less 22, e.g. 78 of 100. With left alignment, the
            ' children keep the Left values the UpDownAlign setter gave them.
            If Width < 22 Then
                TextBox1.Width = 0
                TextBox1.Visible = False
                DomainUpDown1.Left = 3
            Else
                TextBox1.Visible = True
                DomainUpDown1.Width = 20
                If udalign = LeftRightAlignment.Right Then
                    TextBox1.Width = Width - 22
                    DomainUpDown1.Left = TextBox1.Width
                Else
                    TextBox1.Width = Width - 22
                End If
            End If
        Catch
        End Try
    End Sub
#End Region
End Class
End Namespace
