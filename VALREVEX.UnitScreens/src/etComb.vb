Namespace Global.VALREVEX

    ''' <summary>
    ''' Written for the build: the module-connector picture Eth100 and Eth1000 place on their
    ''' paddleboard group (ModAb) did not ship. It draws a comb of valrevexWidth x valrevexHeight
    ''' pixels in enableColor while the module is there (valrevexEnabled) and in disableColor when not.
    ''' </summary>
    Public Class etComb
        Inherits System.Windows.Forms.Control

        Private m_Enabled As Boolean = True
        Private m_EnableColor As System.Drawing.Color = System.Drawing.SystemColors.ControlDarkDark
        Private m_DisableColor As System.Drawing.Color = System.Drawing.SystemColors.ControlDark

        Public Sub New()
            SetStyle(System.Windows.Forms.ControlStyles.SupportsTransparentBackColor Or System.Windows.Forms.ControlStyles.AllPaintingInWmPaint Or System.Windows.Forms.ControlStyles.OptimizedDoubleBuffer, True)
        End Sub

        Public Property valrevexEnabled As Boolean
            Get
                Return m_Enabled
            End Get
            Set(value As Boolean)
                m_Enabled = value
                Invalidate()
            End Set
        End Property

        Public Property enableColor As System.Drawing.Color
            Get
                Return m_EnableColor
            End Get
            Set(value As System.Drawing.Color)
                m_EnableColor = value
                Invalidate()
            End Set
        End Property

        Public Property disableColor As System.Drawing.Color
            Get
                Return m_DisableColor
            End Get
            Set(value As System.Drawing.Color)
                m_DisableColor = value
                Invalidate()
            End Set
        End Property

        Public Property valrevexWidth As Integer
            Get
                Return Width
            End Get
            Set(value As Integer)
                Width = value
            End Set
        End Property

        Public Property valrevexHeight As Integer
            Get
                Return Height
            End Get
            Set(value As Integer)
                Height = value
            End Set
        End Property

        ' A back bar with one tooth every 4 pixels down its height.
        Protected Overrides Sub OnPaint(e As System.Windows.Forms.PaintEventArgs)
            MyBase.OnPaint(e)
            Using b As New System.Drawing.SolidBrush(If(m_Enabled, m_EnableColor, m_DisableColor))
                Dim bar As Integer = Math.Max(1, Width \ 3)
                e.Graphics.FillRectangle(b, 0, 0, bar, Height)
                For y As Integer = 1 To Height - 2 Step 4
                    e.Graphics.FillRectangle(b, bar, y, Width - bar, 2)
                Next
            End Using
        End Sub

    End Class

End Namespace
