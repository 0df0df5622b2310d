Namespace Global.VALREVEX

    ''' <summary>
    ''' The error history grid the OC1, OC3 and STM1 designers place (as
    ''' Global.VALREVEX.valrevexErrorHist) is 018's valrevexHistOc3 under another name: the same
    ''' datapoints (valrevexGrpIndex, valrevexDpCellStart/Period/Hist/Complete) and the same 8 x 16
    ''' grid of cells. The layout the designers set (GridSize columns x rows, CellWidth, ItemHeight,
    ''' SelectedColor of the cell under the mouse) is applied to its cells here.
    ''' </summary>
    Public Class valrevexErrorHist
        Inherits Global.VALREVEX.VALREVEX.valrevexHistOc3

        Private m_GridSize As New Point(8, 16)
        Private m_CellWidth As Integer = 50
        Private m_ItemHeight As Integer = 15
        Private m_SelectedColor As Color = Color.LightYellow
        Private m_Cells As Label()

        Public Sub New()
            MyBase.New()
            ' The cells are the labels the base lays out; lblTime is the line under them.
            m_Cells = Me.Controls.OfType(Of Label)().Where(Function(l) l.Name <> "lblTime").ToArray()
            For Each c As Label In m_Cells
                AddHandler c.MouseEnter, AddressOf Cell_MouseEnter
            Next
        End Sub

        Public Property GridSize() As Point
            Get
                Return m_GridSize
            End Get
            Set(ByVal value As Point)
                m_GridSize = value
                LayoutCells()
            End Set
        End Property

        Public Property CellWidth() As Integer
            Get
                Return m_CellWidth
            End Get
            Set(ByVal value As Integer)
                m_CellWidth = value
                LayoutCells()
            End Set
        End Property

        Public Property ItemHeight() As Integer
            Get
                Return m_ItemHeight
            End Get
            Set(ByVal value As Integer)
                m_ItemHeight = value
                LayoutCells()
            End Set
        End Property

        Public Property SelectedColor() As Color
            Get
                Return m_SelectedColor
            End Get
            Set(ByVal value As Color)
                m_SelectedColor = value
            End Set
        End Property

        ''' <summary>Columns x rows cells, neighbouring borders overlapping by one pixel, as the base lays them.</summary>
        Private Sub LayoutCells()
            If m_Cells Is Nothing OrElse m_GridSize.X <= 0 Then Return
            For x As Integer = 0 To m_Cells.Length - 1
                Dim c As Label = m_Cells(x)
                c.Visible = x < m_GridSize.X * m_GridSize.Y
                c.Width = m_CellWidth
                c.Height = m_ItemHeight
                c.Top = (x \ m_GridSize.X) * (m_ItemHeight - 1)
                c.Left = (x Mod m_GridSize.X) * (m_CellWidth - 1)
            Next
        End Sub

        ''' <summary>The cell under the mouse takes the selected colour (the base paints it light yellow first).</summary>
        Private Sub Cell_MouseEnter(ByVal sender As Object, ByVal e As EventArgs)
            CType(sender, Label).BackColor = m_SelectedColor
        End Sub
    End Class

End Namespace
