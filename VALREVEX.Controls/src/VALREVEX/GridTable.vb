' Draws a fixed grid of text cells, sizes the control from the cell dimensions, and tracks which
' cell the mouse is over. Cell texts and optional per-cell color codes live in 0-based arrays
' indexed (row, column). Every public member and event uses 1-based rows and columns, and points
' carry the column in X and the row in Y. GridSize reallocates the arrays, and OnPaint redraws the
' whole grid. The mouse handlers and cell setters repaint single cells through RepaintCell, which
' shares PaintTextAt with OnPaint. A selection of (0,0) means no cell is under the mouse.
Option Strict On
Option Explicit On
Option Infer Off

Imports VALREVEX.VALREVEX
Imports System.ComponentModel
Imports System.Drawing
Imports System.Windows.Forms

Namespace Global.VALREVEX
Public Class GridTable

   Private m_NumberOfCols As Integer
   Private m_CellWidth As Integer = 20
   ''' <summary>
   ''' Set whenever the cell width or grid size changes; OnPaint then resizes the control once and
   ''' clears it.
   ''' </summary>
   Private m_DimsChanged As Boolean
   Private m_PaintSelection As Boolean
   ''' <summary>
   ''' Cell under the mouse as (column, row), 1-based; (0,0) means none.
   ''' </summary>
   Private m_SelectedPos As Point
   ''' <summary>
   ''' Cell under the last mouse-down, in the same form; it keeps its value after the mouse leaves.
   ''' </summary>
   Private m_LastClickedPos As Point

   Private m_CellTexts(,) As String
   ''' <summary>
   ''' Allocated and read only while custom colors are enabled.
   ''' </summary>
   Private m_CellColors(,) As CustomColors
   Private m_BrushSelected As SolidBrush
   Private m_BoldFont As Font

   Public Delegate Sub CellEventHandler(ByVal Row As Integer, ByVal Col As Integer)

   ''' <summary>
   ''' Arguments are 1-based row then column; (0,0) is raised when the mouse leaves the grid.
   ''' </summary>
   Public Event SelectionChanged As CellEventHandler

   Public Event CellTextChanged As CellEventHandler

   Public Sub New()
      MyBase.New()

      m_NumberOfCols = 1
      m_DimsChanged = True
      m_PaintSelection = True

      m_SelectedPos.X = 0
      m_SelectedPos.Y = 0

      m_BrushSelected = New SolidBrush(Color.Yellow)
      m_BoldFont = New Font(Font, FontStyle.Bold)
      ' Because m_CellTexts is still Nothing, the setter's early exit is skipped, so this call
      ' allocates the arrays even though the size is unchanged.
      Me.GridSize = New Point(m_NumberOfCols, m_NumberOfRows)
   End Sub

   <DescriptionAttribute(""), _
   CategoryAttribute("Appearance"), _
   DefaultValue(20)> _
   Public Property CellWidth() As Integer
      Get
         Return m_CellWidth
      End Get
      Set(ByVal Value As Integer)
         ' Only flags the change; the control's width is recomputed at the next paint, and nothing
         ' is invalidated here.
         If m_CellWidth = Value Then Exit Property

         m_CellWidth = Value
         m_DimsChanged = True
      End Set
   End Property


   <DescriptionAttribute(""), _
    CategoryAttribute("Appearance")> _
    Public Property GridSize() As Point
      Get
         Dim P As New Point(m_NumberOfCols, m_NumberOfRows)

         Return P
      End Get
      Set(ByVal Value As Point)
         ' An unchanged size returns early only once the text array exists.
         If m_NumberOfCols = Value.X AndAlso m_NumberOfRows = Value.Y AndAlso m_CellTexts IsNot Nothing Then Exit Property

         Dim OldCellTexts(,) As String

         OldCellTexts = m_CellTexts

         m_NumberOfCols = Value.X
         m_NumberOfRows = Value.Y

         ' Zero or negative sizes become 1, so the arrays always hold at least one cell.
         If m_NumberOfCols <= 0 Then m_NumberOfCols = 1
         If m_NumberOfRows <= 0 Then m_NumberOfRows = 1

         ' ReDim without Preserve creates an empty array. The loops below copy the overlapping
         ' corner. Example: a grid of 3 rows by 4 columns set to GridSize (2, 5) becomes 5 rows by
         ' 2 columns. Rows 0 to 2 and columns 0 to 1 are copied, and the texts in columns 2 and 3
         ' are dropped.
         ReDim m_CellTexts(m_NumberOfRows - 1, m_NumberOfCols - 1)

         'Copy old texts to new array
         If OldCellTexts IsNot Nothing Then
            For i As Integer = 0 To System.Math.Min(m_NumberOfRows - 1, OldCellTexts.GetUpperBound(0))
               For j As Integer = 0 To System.Math.Min(m_NumberOfCols - 1, OldCellTexts.GetUpperBound(1))
                  m_CellTexts(i, j) = OldCellTexts(i, j)
               Next
            Next
         End If

         If (m_EnableCustomColors) Then
            ' Colors are not carried over; every cell returns to the enum's default value.
            ReDim m_CellColors(m_NumberOfRows - 1, m_NumberOfCols - 1)
         End If
         m_DimsChanged = True

         Me.Invalidate()
      End Set
   End Property

   <CategoryAttribute("Appearance"), _
   DefaultValue(GetType(Color), "Yellow"), _
   Description("The color of the row when it is selected (the mouse is over this row).")> _
   Public Overloads Property SelectedColor() As Color
      Get
         Return m_BrushSelected.Color
      End Get
      Set(ByVal Value As Color)
         ' The new color shows only when cells are next repainted; nothing is invalidated here.
         If (Not m_BrushSelected.Color.Equals(Value)) Then
            m_BrushSelected.Color = Value
         End If
      End Set
   End Property

   <DescriptionAttribute(""), _
    CategoryAttribute("Appearance"), _
    DefaultValue(False)> _
    Public Property EnableCustomColors() As Boolean
      Get
         Return m_EnableCustomColors
      End Get
      Set(ByVal Value As Boolean)
         If (m_EnableCustomColors = Value) Then Return
         m_EnableCustomColors = Value
         ' Enabling allocates a fresh color array, so earlier colors are lost. Disabling keeps the
         ' array, but the getters stop reading it.
         If (Value = True) Then ReDim m_CellColors(m_NumberOfRows - 1, m_NumberOfCols - 1)
      End Set
   End Property

   <DescriptionAttribute(""), _
    CategoryAttribute("Appearance"), _
    DefaultValue(True)> _
    Public Property PaintSelected() As Boolean
      Get
         Return m_PaintSelection
      End Get
      Set(ByVal Value As Boolean)
         m_PaintSelection = Value
      End Set
   End Property


   ''' <summary>
   ''' Row and Col are 1-based. The setter acts only when the text really changes, and it raises
   ''' CellTextChanged before repainting the cell.
   ''' </summary>
   Default Public Property CellText(ByVal Row As Integer, ByVal Col As Integer) As String
      Get
         Return m_CellTexts(Row - 1, Col - 1)
      End Get
      Set(ByVal Value As String)
         If Me.m_CellTexts(Row - 1, Col - 1) = Value Then Return

         Me.m_CellTexts(Row - 1, Col - 1) = Value
         RaiseEvent CellTextChanged(Row, Col)
         Me.RepaintCell(New Point(Col, Row))
      End Set
   End Property

   Public ReadOnly Property ClickedCell() As Point
      Get
         Return m_LastClickedPos
      End Get
   End Property

   Public Property CellColor(ByVal Row As Integer, ByVal Col As Integer) As CustomColors
      Get
         ' With custom colors off, every cell reports Column and writes are ignored.
         If (Not m_EnableCustomColors) Then Return CustomColors.Column
         Return Me.m_CellColors(Row - 1, Col - 1)
      End Get
      Set(ByVal Value As CustomColors)
         If (Not m_EnableCustomColors) Then Return
         If (Me.m_CellColors(Row - 1, Col - 1) = Value) Then Return
         Me.m_CellColors(Row - 1, Col - 1) = Value
         Me.RepaintCell(New Point(Col, Row))
      End Set
   End Property

   Protected Overrides Sub OnPaintBackground(ByVal pe As System.Windows.Forms.PaintEventArgs)
      MyBase.PaintBackground(pe)
   End Sub

   Protected Overrides Sub OnPaint(ByVal pe As System.Windows.Forms.PaintEventArgs)
      Try

         ' Example: a CellWidth of 20 and 4 columns give a width of 81; the extra pixel leaves
         ' room for the right border line.
         If (m_DimsChanged) Then
            If (m_CellWidth > 0) Then
               Me.Width = (m_CellWidth * m_NumberOfCols) + 1
            End If

            If (m_ItemHeight > 0) Then
               Me.Height = (m_ItemHeight * m_NumberOfRows) + 1
            End If

            m_DimsChanged = False
         End If

         Dim y As Integer = 0
         Dim x As Integer

         For i As Integer = 1 To m_NumberOfRows
            x = 0

            For j As Integer = 1 To m_NumberOfCols
               Me.PaintTextAt(pe.Graphics, i, j, x, y)
               x += m_CellWidth

               ' Vertical separators are drawn once, during the first row, across the full height.
               ' Horizontal ones follow each row except the last, whose bottom edge comes from the
               ' border.
               If (i = 1) AndAlso (j < m_NumberOfCols) Then
                  pe.Graphics.DrawLine(Pens.Black, x, 0, x, Me.Height - 1)
               End If
            Next

            y += m_ItemHeight

            If (i < m_NumberOfRows) Then
               pe.Graphics.DrawLine(Pens.Black, 0, y, Me.Width - 1, y)
            End If
         Next
      Catch
      Finally
         ' The border rectangle is drawn even if cell painting stopped part way; both Catch blocks
         ' discard errors.
         Try
            pe.Graphics.DrawRectangle(Pens.Black, m_Rect)
         Catch
         End Try
      End Try
   End Sub

   Private Sub RepaintCell(ByVal Pos As Point)
      Try
         ' Converts the 1-based cell to its top-left pixel. The fill below is inset by one pixel
         ' so the grid lines stay intact.
         Dim x As Integer = (Pos.X - 1) * m_CellWidth
         Dim y As Integer = (Pos.Y - 1) * m_ItemHeight
         Dim G As Graphics

         G = CreateGraphics()
         Try
         ' The selected cell gets the SelectedColor fill when selection painting is on; every
         ' other cell gets Gainsboro.
         If ((m_PaintSelection) AndAlso (Me.IsSelected(Pos.Y, Pos.X))) Then
            G.FillRectangle(m_BrushSelected, New Rectangle(x + 1, y + 1, m_CellWidth - 2, m_ItemHeight - 1))
         Else
            G.FillRectangle(Brushes.Gainsboro, New Rectangle(x + 1, y + 1, m_CellWidth - 2, m_ItemHeight - 1))
         End If

         Me.PaintTextAt(G, Pos.Y, Pos.X, x, y)

         Finally
            G.Dispose()
         End Try
      Catch
      End Try
   End Sub

   Private Sub PaintTextAt(ByVal G As Graphics, ByVal Row As Integer, ByVal Col As Integer, ByVal X As Integer, ByVal Y As Integer)
      Dim R As New RectangleF(X, Y, m_CellWidth, m_ItemHeight)

      If (Not Me.EnableCustomColors) Then
         G.DrawString(Me.m_CellTexts(Row - 1, Col - 1), Me.Font, Brushes.Black, R, m_StrFormat)
      Else
         Dim F As Font

         ' Color codes below 10 use the normal font; codes of 10 and above use the bold one.
         If Me.m_CellColors(Row - 1, Col - 1) < 10 Then
            F = Me.Font
         Else
            F = m_BoldFont
         End If
         G.DrawString(Me.m_CellTexts(Row - 1, Col - 1), F, Me.CellForeBrush(Row, Col), R, m_StrFormat)
      End If
   End Sub

   Protected Overrides Sub OnFontChanged(ByVal e As System.EventArgs)
      Try
         ' The bold font is built from the control font, so it is rebuilt on every font change
         ' after the old one is disposed.
         If (m_BoldFont IsNot Nothing) Then m_BoldFont.Dispose()
         m_BoldFont = New Font(Font, FontStyle.Bold)
      Catch
      End Try
      MyBase.OnFontChanged(e)
   End Sub

   Private Sub Column_MouseEnter(ByVal sender As Object, ByVal e As EventArgs) Handles Me.MouseEnter
      Try
         If (Not Enabled) Then Return
         ' Clears the selection without repainting or raising SelectionChanged.
         m_SelectedPos.X = 0
         m_SelectedPos.Y = 0
      Catch
      End Try
   End Sub

   Private Sub Column_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Me.MouseMove
      Try
         If Not (Enabled) Then Return

         Dim P As Point

         P = Me.PosFromXY(e.X, e.Y)

         ' Work happens only when the mouse crosses into a different cell, so moves within one
         ' cell raise nothing.
         If Me.IsSelected(P.Y, P.X) = False Then
            Dim SaveSelection As Point
            SaveSelection = m_SelectedPos
            m_SelectedPos = P

            If (m_PaintSelection) Then
               ' (0,0) is the empty Point, so there is no previous cell to clear.
               If (Not SaveSelection.IsEmpty) Then
                  Me.RepaintCell(SaveSelection)
               End If
               Me.RepaintCell(P)
            End If

            RaiseEvent SelectionChanged(m_SelectedPos.Y, m_SelectedPos.X)
         End If
      Catch
      End Try
   End Sub

   Private Sub valrevexColumn_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MouseLeave
      Try
         If (Not Enabled) Then Return

         Dim SaveSelection As Point

         SaveSelection = m_SelectedPos

         m_SelectedPos.X = 0
         m_SelectedPos.Y = 0

         ' Removes the highlight, then announces (0,0) so listeners know no cell is under the
         ' mouse.
         If (m_PaintSelection) AndAlso (Not SaveSelection.IsEmpty) Then
            Me.RepaintCell(SaveSelection)
         End If

         RaiseEvent SelectionChanged(0, 0)
      Catch
      End Try
   End Sub

   Private Sub Column_MouseDown(ByVal sender As Object, ByVal e As MouseEventArgs) Handles Me.MouseDown
      Try
         If Not (Enabled) Then Return

         ' Recorded for ClickedCell; no event is raised.
         m_LastClickedPos = Me.PosFromXY(e.X, e.Y)

      Catch
      End Try
   End Sub

   Private Sub Copy_Click(ByVal sender As Object, ByVal e As EventArgs)
   End Sub

	Private Function IsSelected(ByVal Row As Integer, ByVal Col As Integer) As Boolean
		If (Row <> m_SelectedPos.Y) Then Return False
		If (Col <> m_SelectedPos.X) Then Return False

		Return True
	End Function

   Private Function PosFromXY(ByVal X As Integer, ByVal Y As Integer) As Point
      ' A zero cell size returns (0,0), the no-cell value, instead of dividing by zero.
      If (m_CellWidth = 0) OrElse (m_ItemHeight = 0) Then Return New Point(0, 0)

      ' This maps a pixel to a 1-based cell. With 20-pixel cells, X from 0 to 19 gives column 1,
      ' and X of 20 gives column 2.
      Return New Point(CInt(System.Math.Floor(X / m_CellWidth)) + 1, CInt(System.Math.Floor(Y / m_ItemHeight)) + 1)
   End Function

   Private Function CellForeBrush(ByVal Row As Integer, ByVal Col As Integer) As Brush
      If (Not m_EnableCustomColors) Then Return Brushes.Black
      ' The selected cell is drawn in black over the selection fill whatever its color code is.
      ' Other cells take the brush that ForeBrush returns for their code.
      If Me.IsSelected(Row, Col) Then Return Brushes.Black

      Return Me.ForeBrush(Me.m_CellColors(Row - 1, Col - 1))
   End Function
End Class
End Namespace
