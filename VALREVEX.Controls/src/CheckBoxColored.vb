''' <summary>
''' Check box whose box is filled with CheckBoxColor (the edited / read-only colour the datapoint
''' controls set), the sibling of RadioButtonColored. ReadProtected marks a box the user may not
''' change (its owner puts the value back); DisabledMode greys it without disabling the control.
''' </summary>
Public Class CheckBoxColored
    Inherits System.Windows.Forms.CheckBox

    Private myCheckBoxColor As System.Drawing.Color = SystemColors.Window
    Private myCustomBackColor As System.Drawing.Color = SystemColors.Control
    Private isReadProtected As Boolean
    Private isDisabledMode As Boolean

    Public Property CheckBoxColor() As System.Drawing.Color
        Get
            Return myCheckBoxColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myCheckBoxColor = Value
            Me.Invalidate()
        End Set
    End Property
    Public Property CustomBackColor() As System.Drawing.Color
        Get
            Return myCustomBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myCustomBackColor = Value
            Me.Invalidate()
        End Set
    End Property
    Public Property ReadProtected() As Boolean
        Get
            Return isReadProtected
        End Get
        Set(ByVal Value As Boolean)
            isReadProtected = Value
        End Set
    End Property
    Public Property DisabledMode() As Boolean
        Get
            Return isDisabledMode
        End Get
        Set(ByVal Value As Boolean)
            isDisabledMode = Value
            Me.Invalidate()
        End Set
    End Property

    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        If Me.Appearance = Appearance.Button Then
            MyBase.OnPaint(pevent)
            Return
        End If
        Try
            Dim g As System.Drawing.Graphics = pevent.Graphics
            Using bBack As New SolidBrush(myCustomBackColor)
                g.FillRectangle(bBack, Me.ClientRectangle)
            End Using
            Dim top As Integer = Math.Max((Me.Height - 13) \ 2, 0)
            Dim x As Integer = 0
            If Me.CheckAlign = ContentAlignment.BottomRight Or Me.CheckAlign = ContentAlignment.TopRight Or Me.CheckAlign = ContentAlignment.MiddleRight Then
                x = Me.Width - 14
            End If
            Dim box As New Rectangle(x, top, 12, 12)
            Using bBox As New SolidBrush(If(isDisabledMode Or Not Me.Enabled, SystemColors.Control, myCheckBoxColor))
                g.FillRectangle(bBox, box)
            End Using
            g.DrawRectangle(SystemPens.ControlDarkDark, box)
            Dim foreCol As Color = If(isDisabledMode Or Not Me.Enabled, SystemColors.ControlDark, Me.ForeColor)
            If Me.Checked Then
                Using p As New Pen(foreCol, 2)
                    g.DrawLines(p, New Point() {New Point(x + 2, top + 6), New Point(x + 5, top + 9), New Point(x + 10, top + 3)})
                End Using
            End If
            Dim textLeft As Integer = If(x = 0, 16, 0)
            Using bText As New SolidBrush(foreCol)
                g.DrawString(Me.Text, Me.Font, bText, New RectangleF(textLeft, 0, Math.Max(Me.Width - 16, 0), Me.Height), New StringFormat With {.LineAlignment = StringAlignment.Center})
            End Using
        Catch
        End Try
    End Sub
End Class

''' <summary>The same check box under the name some controls use.</summary>
Public Class CheckboxClr
    Inherits CheckBoxColored
End Class
