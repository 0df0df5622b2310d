''' <summary>
''' Draws the radio button's round glyph and its text itself, except in button appearance, so the
''' inside of the circle can be filled with a chosen color. The glyph is a filled dot framed by two
''' rings that are dark on the upper left and light on the lower right, giving a sunken look, with
''' an optional checked dot. The color and no-check setters repaint at once, and the read-only flag
''' makes the control pass focus on to the next tab stop.
''' </summary>
Public Class RadioButtonColored
    Inherits System.Windows.Forms.RadioButton

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#Region "Declarations"

    Private myBackColor As System.Drawing.Color
    Private hasNoCheck As Boolean
    Private isReadOnly As Boolean
    Private myHiddenValue As String
    Private myStatusColor As System.Drawing.Color = SystemColors.Window

#End Region
    ''' <summary>
    ''' Fill color of the glyph's inside; Refresh repaints at once so the change shows without
    ''' waiting for another invalidation.
    ''' </summary>
    Property SetColor() As System.Drawing.Color
        Get
            SetColor = myBackColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myBackColor = Value
            MyBase.Refresh()
        End Set
    End Property
    ''' <summary>
    ''' When True, OnPaint leaves out the checked dot even while Checked is True; the Checked state
    ''' itself is not touched.
    ''' </summary>
    Property SetNoCheck() As Boolean
        Get
            SetNoCheck = hasNoCheck
        End Get
        Set(ByVal Value As Boolean)
            hasNoCheck = Value
            Me.Refresh()
        End Set
    End Property
    Public Property SetReadOnly() As Boolean
        Get
            Return isReadOnly
        End Get
        Set(ByVal Value As Boolean)
            isReadOnly = Value
        End Set
    End Property
    Public Property HiddenValue() As String
        Get
            Return myHiddenValue
        End Get
        Set(ByVal Value As String)
            myHiddenValue = Value
        End Set
    End Property
    Public Property StatusColor() As System.Drawing.Color
        Get
            Return myStatusColor
        End Get
        Set(ByVal Value As System.Drawing.Color)
            myStatusColor = Value
            MyBase.Refresh()
        End Set
    End Property
    Protected Overrides Sub OnPaint(ByVal pevent As PaintEventArgs)
        Dim bText As Brush = Nothing
        Dim bCmd As Brush = Nothing
        Dim bStatus As Brush = Nothing
        Dim myPen As Pen = Nothing
        Dim tmp As Integer
        Dim x As Integer = 0
        ' Button appearance is left entirely to the base painting, returning before any brush or
        ' pen is created.
        If Me.Appearance = Appearance.Button Then
            MyBase.OnPaint(pevent)
            Return
        End If
        Try
            Dim g As System.Drawing.Graphics = pevent.Graphics
            bCmd = New SolidBrush(SystemColors.Control)
            ' Covering the clip bounds with the control face color wipes anything drawn
            ' underneath, so nothing of the standard glyph shows through.
            g.FillRectangle(bCmd, g.ClipBounds)

            Dim fTop As Single, fLeft As Single
            ' tmp is the glyph's top edge: the 11-pixel glyph is centred and then lifted 2 pixels,
            ' so Height 17 gives (17-11)/2-2 = 1, and any Height of 11 or less gives -2.
            tmp = Math.Max((Me.Height - 11) / 2, 0) - 2
            ' A right-aligned check puts the 14-pixel glyph area at Width-14, e.g. 86 on a
            ' 100-pixel-wide control; every other alignment draws it at the left edge.
            If Me.CheckAlign = ContentAlignment.BottomRight Or Me.CheckAlign = ContentAlignment.TopRight Or Me.CheckAlign = ContentAlignment.MiddleRight Then
                x = Me.Width - 14
            Else
                x = 0
            End If


            bStatus = New SolidBrush(myBackColor)
            fLeft = 1.5 + x : fTop = tmp + 1.5
            Dim rOuter As New RectangleF(fLeft, fTop, 8, 8)
            g.FillEllipse(bStatus, rOuter)

            myPen = New Pen(SystemColors.ControlDarkDark, 1)
            rOuter.X = 1 + x
            rOuter.Y = tmp + 1
            rOuter.Width = 9.5
            rOuter.Height = 9.5
            Dim startAngle As Single = 135
            Dim sweepAngle As Single = 180
            ' GDI+ angles run clockwise from the positive x axis, so the sweep from 135 covers the
            ' upper-left half and the sweep from 315 the lower-right half.
            g.DrawArc(myPen, rOuter, startAngle, sweepAngle)
            myPen.Color = SystemColors.ControlLight
            startAngle = 315
            sweepAngle = 180
            g.DrawArc(myPen, rOuter, startAngle, sweepAngle)

            myPen.Color = SystemColors.ControlDark
            rOuter.X = 0 + x
            rOuter.Y = tmp
            rOuter.Width = 11
            rOuter.Height = 11
            startAngle = 135
            sweepAngle = 180
            g.DrawArc(myPen, rOuter, startAngle, sweepAngle)
            myPen.Color = SystemColors.ControlLightLight
            startAngle = 315
            sweepAngle = 180
            g.DrawArc(myPen, rOuter, startAngle, sweepAngle)

            'Text
            bText = New SolidBrush(IIf(Me.Enabled, Me.ForeColor, SystemColors.ControlDark))
            ' The dot uses the text brush, so it turns gray along with the text when the control
            ' is disabled.
            If Checked And Not hasNoCheck Then
                fLeft = 3.5 + x : fTop = tmp + 3.5
                rOuter.X = fLeft : rOuter.Y = fTop
                rOuter.Width = 4
                rOuter.Height = 4
                g.FillEllipse(bText, rOuter)
            End If
            ' Text starts at 15, just past a left-hand glyph; with the glyph on the right the text
            ' starts at the left edge.
            If Me.CheckAlign = ContentAlignment.BottomRight Or Me.CheckAlign = ContentAlignment.TopRight Or Me.CheckAlign = ContentAlignment.MiddleRight Then
                x = 0
            Else
                x = 15
            End If

            g.DrawString(Text, Me.Font, bText, x, tmp - 1)

            g = Nothing

        Finally
            ' Disposal runs even if drawing throws; the Nothing checks cover an exception raised
            ' before all four objects exist.
            If bText IsNot Nothing Then bText.Dispose()
            If bCmd IsNot Nothing Then bCmd.Dispose()
            If myPen IsNot Nothing Then myPen.Dispose()
            If bStatus IsNot Nothing Then bStatus.Dispose()
        End Try
    End Sub
    Protected Overrides Sub OnGotFocus(ByVal e As EventArgs)
        ' A read-only control gives focus away at once: SelectNextControl moves forward through
        ' tab stops, including nested ones, and wraps at the end. The base method is skipped, so
        ' no GotFocus event is raised.
        If isReadOnly Then Me.TopLevelControl.SelectNextControl(Me, True, True, True, True) Else MyBase.OnGotFocus(e)
    End Sub

End Class
