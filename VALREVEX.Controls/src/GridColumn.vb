' Draws a single grid column in one of two modes. Block mode shows one text filling the whole
' control, kept in slot 0 of every per-row array. Row mode shows NumberOfRows stacked rows in
' slots 1 to N, each ItemHeight pixels tall. The text, edited, read-only, color and custom-cell
' arrays are resized together by NumberOfRows and read by the paint helpers, where a CustomCell
' overrides the row's own text, color and edited state. Mouse movement tracks the hovered row,
' repaints the old and new rows directly and raises SelectionChanged, while a mouse press records
' the row that the Copy menu item copies.
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Drawing
Imports System.Windows.Forms
Partial Public Class GridColumn
  Inherits GridBase

#Region "Vars"
  'Events: 
  Public Delegate Sub RowEventHandler(Row As Integer)
  ''' <summary>
  ''' Raised with the hovered row: 0 in block mode, 1 to NumberOfRows in row mode, 0 when the
  ''' pointer is below the last row, and -1 when the pointer leaves.
  ''' </summary>
  Public Event SelectionChanged As RowEventHandler
  ''' <summary>
  ''' Raised by the RowText setter only for rows that are not flagged as edited.
  ''' </summary>
  Public Event RowTextChanged As RowEventHandler

  Private m_BlockRect As RectangleF
  Private m_Rect As Rectangle
  ''' <summary>
  ''' Controls start in block mode, where slot 0 of the row arrays holds the block text.
  ''' </summary>
  Private m_IsBlockMode As Boolean = True
  ''' <summary>
  ''' -1 means no row is hovered; RowBackBrush paints the row equal to this index with the selection
  ''' brushes.
  ''' </summary>
  Private m_SelectedRow As Integer = -1
  Private m_LastClickedRow As Integer = -1
  ''' <summary>
  ''' These initial arrays run from 0 to 1, which is the block slot plus one row.
  ''' </summary>
  Private m_RowTexts() As String = {"", ""}
  Private m_RowReadOnly(1) As Boolean
  Private m_RowEdited(1) As Boolean
  ''' <summary>
  ''' Allocated when EnableCustomColors turns on, or when the row count changes while it is on;
  ''' every read is guarded by that flag.
  ''' </summary>
  Private m_RowColors() As CustomColors
  Private m_CustomCells(1) As CustomCell
  ''' <summary>
  ''' Derived from m_BrushSelected by AdjustSelBrushes, for hovered rows that are read-only or
  ''' edited.
  ''' </summary>
  Private m_BrushSelReadOnly As SolidBrush
  Private m_BrushSelEdit As SolidBrush
  Private m_BrushSelected As New SolidBrush(Color.Yellow)
  ''' <summary>
  ''' Enabled state at the last paint; a change forces every row through RepaintAt.
  ''' </summary>
  Private m_LastEnabledState As Boolean

#End Region

#Region "Custom Class"
  'Creating CustomCell as a class rather than a structure should
  'eliminate the boxing/unboxing overhead associated with
  'dealing with nullable value types.
  '''<Summary>
  ''' This class will help modify background color, foreground color and text of a certain cell 
  '''</Summary>
  Public Class CustomCell
    '''<Summary>
    ''' Determine what text will appear in this cell
    '''</Summary>
    Public Property Text As String
    '''<Summary>
    ''' Nullable type, determines background color of this cell.
    '''</Summary>
    Public Property Color As CustomColors?
    '''<Summary>
    ''' Nullable type, determines whether this cell is painted as edited.
    '''</Summary>
    Public Property Edited As Boolean?

    ''' <summary>
    ''' Any argument may be Nothing, and a Nothing property leaves that aspect to the row's own
    ''' data.
    ''' </summary>
    Public Sub New(_text As String, _color As CustomColors?, Optional _edited As Boolean? = Nothing)
      Me.Text = _text
      Me.Color = _color
      Me.Edited = _edited
    End Sub

    ''' <summary>
    ''' Two Nothing cells are equal and a single Nothing is unequal; otherwise text, color and
    ''' edited must all match, with Nullable.Compare treating two empty values as equal.
    ''' </summary>
    Public Overloads Shared Operator =(first As CustomCell, second As CustomCell) As Boolean
      If first Is Nothing And second Is Nothing Then
        Return True
      ElseIf Not (first Is Nothing) And Not (second Is Nothing) Then
        If Nullable.Compare(first.Color, second.Color) <> 0 OrElse
           String.Compare(first.Text, second.Text) <> 0 OrElse
           Nullable.Compare(first.Edited, second.Edited) <> 0 Then
          Return False
        Else
          Return True
        End If
      Else
        Return False
      End If
    End Operator
    Public Overloads Shared Operator <>(first As CustomCell, second As CustomCell) As Boolean
      Return Not (first = second)
    End Operator
  End Class
#End Region


  ''' <summary>
  ''' The field initializer has already created m_BrushSelected, so AdjustSelBrushes can derive the
  ''' read-only and edit brushes from it here.
  ''' </summary>
  Public Sub New()
    MyBase.New()
    AdjustSelBrushes()
    AddHandler Resize, AddressOf Column_Resize
  End Sub

  ''' <summary>
  ''' Releases the three selection brushes and any context menu before the base class releases its
  ''' string format.
  ''' </summary>
  Protected Overrides Sub Dispose(disposing As Boolean)
    If (m_BrushSelEdit IsNot Nothing) Then
      m_BrushSelEdit.Dispose()
      m_BrushSelEdit = Nothing
    End If
    If (ContextMenu IsNot Nothing) Then
      ContextMenu.Dispose()
      ContextMenu = Nothing
    End If
    If (m_BrushSelected IsNot Nothing) Then
      m_BrushSelected.Dispose()
      m_BrushSelected = Nothing
    End If
    If (m_BrushSelReadOnly IsNot Nothing) Then
      m_BrushSelReadOnly.Dispose()
      m_BrushSelReadOnly = Nothing
    End If
    MyBase.Dispose(disposing)
  End Sub

#Region "Properties"
  ''' <summary>
  ''' The row count is clamped to at least 1, and every per-row array is rebuilt with slots 0 to N.
  ''' Because ReDim runs without Preserve, the edited, read-only, custom cell and color entries are
  ''' cleared and only the texts are carried over. Example: going from 2 to 4 rows copies old slots
  ''' 0 to 2, and slots 3 and 4 get the control's base text. With ItemHeight 20 the control becomes
  ''' 4 × 20 + 1 = 81 pixels tall.
  ''' </summary>
  <Category("Appearance"), DefaultValue(1), Description("")> _
  Public Property NumberOfRows() As Integer
    Get
      Return m_NumberOfRows
    End Get
    Set(value As Integer)
      If m_NumberOfRows <> value Then
        m_NumberOfRows = value
        If (m_NumberOfRows <= 0) Then
          m_NumberOfRows = 1
        End If
        ReDim m_RowEdited(0 To m_NumberOfRows)
        ReDim m_RowReadOnly(0 To m_NumberOfRows)
        ReDim m_CustomCells(0 To m_NumberOfRows)
        Dim strTemp() As String = m_RowTexts
        ReDim m_RowTexts(0 To m_NumberOfRows)
        For i As Integer = 0 To Math.Min(m_NumberOfRows, strTemp.Length - 1)
          m_RowTexts(i) = strTemp(i)
        Next
        For j As Integer = strTemp.Length To m_NumberOfRows
          m_RowTexts(j) = MyBase.Text
        Next
        For k As Integer = 0 To NumberOfRows
          m_CustomCells(k) = Nothing
        Next
        If m_EnableCustomColors Then
          ReDim m_RowColors(0 To m_NumberOfRows)
        End If

        ' Height stays unchanged until ItemHeight is positive; the ItemHeight setter applies it
        ' once both values are set.
        If (m_ItemHeight > 0) Then
          Height = (m_ItemHeight * m_NumberOfRows) + 1
          Invalidate()
        End If
      End If
    End Set
  End Property
  ''' <summary>
  ''' Changing this color also recomputes the read-only and edit selection brushes, because they are
  ''' derived from it.
  ''' </summary>
  <DefaultValue(GetType(Color), "Yellow"),
  Description("The color of the row when it is selected (the mouse is over this row)."),
  Category("Appearance")>
  Public Property SelectedRowColor As Color
    Get
      Return m_BrushSelected.Color
    End Get
    Set(value As Color)
      If Not m_BrushSelected.Color.Equals(value) Then
        m_BrushSelected.Color = value
        AdjustSelBrushes()
      End If
    End Set
  End Property
  ''' <summary>
  ''' Turning the flag on allocates a fresh color array with every row at Column. Turning it off
  ''' keeps the array, but RowColor then ignores it.
  ''' </summary>
  <Description(""), Category("Appearance"), DefaultValue(False)>
  Public Property EnableCustomColors() As Boolean
    Get
      Return m_EnableCustomColors
    End Get
    Set(value As Boolean)
      If m_EnableCustomColors <> value Then
        m_EnableCustomColors = value
        If value Then ReDim m_RowColors(0 To m_NumberOfRows)
      End If
    End Set
  End Property
  ''' <summary>
  ''' In row mode with a hovered row, the getter returns that row's text, so the result follows the
  ''' mouse; otherwise it returns the base text. The setter writes only slot 0 in block mode, but
  ''' every slot including 0 in row mode.
  ''' </summary>
  Overrides Property Text As String
    Get
      If m_IsBlockMode OrElse m_SelectedRow < 0 Then
        Return MyBase.Text
      End If
      Return m_RowTexts(m_SelectedRow)
    End Get
    Set(value As String)
      If MyBase.Text <> value Then
        MyBase.Text = value
        If m_IsBlockMode Then
          m_RowTexts(0) = value
        Else
          For i As Integer = 0 To m_RowTexts.Length - 1
            m_RowTexts(i) = value
          Next
        End If
        Invalidate()
      End If
    End Set
  End Property
  ''' <summary>
  ''' Leaving block mode sizes the control for its rows, while entering block mode keeps the current
  ''' height. Either way the selection is reset to -1, since a selection means slot 0 in block mode
  ''' and slots 1 to N in row mode.
  ''' </summary>
  Property BlockMode() As Boolean
    Get
      Return m_IsBlockMode
    End Get
    Set(value As Boolean)
      If m_IsBlockMode <> value Then
        m_IsBlockMode = value
        If Not value Then
          Height = (m_ItemHeight * m_NumberOfRows) + 1
        End If
        m_SelectedRow = -1
        Invalidate()
      End If
    End Set
  End Property
  ReadOnly Property SelectedRow() As Integer
    Get
      Return m_SelectedRow
    End Get
  End Property
  ''' <summary>
  ''' Set on mouse press through RowFromY; Copy reads it in row mode.
  ''' </summary>
  ReadOnly Property ClickedRow() As Integer
    Get
      Return m_LastClickedRow
    End Get
  End Property
  ''' <summary>
  ''' Valid rows are 0 to NumberOfRows. The change event is suppressed for rows flagged as edited,
  ''' but the row is still repainted.
  ''' </summary>
  Default Property RowText(Row As Integer) As String
    Get
      Return m_RowTexts(Row)
    End Get
    Set(value As String)
      If (m_RowTexts(Row) <> value) Then
        m_RowTexts(Row) = value
        If Not m_RowEdited(Row) Then
          RaiseEvent RowTextChanged(Row)
        End If
        RepaintRow(Row)
      End If
    End Set
  End Property
  ' The row text under the name the grid controls use.
  Property Item(Row As Integer) As String
    Get
      Return RowText(Row)
    End Get
    Set(value As String)
      RowText(Row) = value
    End Set
  End Property
  ''' <summary>
  ''' The setter is ignored for read-only rows, so they keep whatever edited state they had.
  ''' </summary>
  Property RowEdited(Row As Integer) As Boolean
    Get
      Return m_RowEdited(Row)
    End Get
    Set(value As Boolean)
      If Not m_RowReadOnly(Row) AndAlso m_RowEdited(Row) <> value Then
        m_RowEdited(Row) = value
        RepaintRow(Row)
      End If
    End Set
  End Property
  ''' <summary>
  ''' Repaints every time, even when the same cell is assigned again.
  ''' </summary>
  Property RowCustomCell(Row As Integer) As CustomCell
    Get
      Return m_CustomCells(Row)
    End Get
    Set(value As CustomCell)
      m_CustomCells(Row) = value
      RepaintRow(Row)
    End Set
  End Property
  ''' <summary>
  ''' Clearing read-only also clears the edited flag, so a row always leaves read-only state
  ''' unedited.
  ''' </summary>
  Property RowReadonly(Row As Integer) As Boolean
    Get
      Return m_RowReadOnly(Row)
    End Get
    Set(value As Boolean)
      If m_RowReadOnly(Row) <> value Then
        m_RowReadOnly(Row) = value
        If Not value Then
          m_RowEdited(Row) = False
        End If
        RepaintRow(Row)
      End If
    End Set
  End Property
  ''' <summary>
  ''' With custom colors off, every row reports Column and the setter does nothing.
  ''' </summary>
  Property RowColor(Row As Integer) As CustomColors
    Get
      If m_EnableCustomColors Then
        Return m_RowColors(Row)
      End If
      Return CustomColors.Column
    End Get
    Set(value As CustomColors)
      If m_EnableCustomColors AndAlso m_RowColors(Row) <> value Then
        m_RowColors(Row) = value
        RepaintRow(Row)
      End If
    End Set
  End Property

#End Region

#Region "Public Methods"

  ''' <summary>
  ''' Clears every edited slot, including block slot 0, and repaints the whole control.
  ''' </summary>
  Sub CancelEdited()
    For i As Integer = 0 To m_RowEdited.GetUpperBound(0)
      m_RowEdited(i) = False
    Next
    Invalidate()
  End Sub
  ''' <summary>
  ''' The single Copy item copies the block text or the last clicked row's text.
  ''' </summary>
  Sub CreateDefaultMenu()
    ContextMenu = New ContextMenu({New MenuItem("Copy", AddressOf Copy_Click)})
  End Sub
  ''' <summary>
  ''' Clears base text, row texts, flags, colors and custom cells for slots 0 to NumberOfRows. This
  ''' method does not invalidate the control itself.
  ''' </summary>
  Overridable Sub Reset()
    MyBase.Text = ""
    For i As Integer = 0 To m_NumberOfRows
      m_RowTexts(i) = Nothing
      m_RowEdited(i) = False
      m_RowReadOnly(i) = False
      If m_EnableCustomColors Then
        m_RowColors(i) = CustomColors.Column
      End If
      m_CustomCells(i) = Nothing
    Next
  End Sub
#End Region

  ' The border and the block-mode text area follow the control's size.
  Private Sub Column_Resize(sender As Object, e As EventArgs)
    ' The border rectangle is one pixel smaller because DrawRectangle draws its right and bottom
    ' edges one pixel past the given size.
    m_Rect = New Rectangle(0, 0, Width - 1, Height - 1)
    m_BlockRect = New RectangleF(0, 0, Width, Height)
    Invalidate()
  End Sub

  Private Sub PrintStackTrace(st As StackTrace)
  End Sub

#Region "Override"
#Region "Painting"


  ''' <summary>
  ''' In row mode the whole area gets a plain Gainsboro base, which OnPaint relies on when it draws
  ''' ordinary rows without filling them.
  ''' </summary>
  Protected Overrides Sub OnPaintBackground(pe As PaintEventArgs)
    Try
      If Not Enabled Then
        pe.Graphics.FillRectangle(SystemBrushes.Control, pe.ClipRectangle)
      Else
        If m_IsBlockMode Then
          pe.Graphics.FillRectangle(RowBackBrush(0), pe.ClipRectangle)
        Else
          pe.Graphics.FillRectangle(Brushes.Gainsboro, pe.ClipRectangle)
        End If
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Rows are laid out top-down from Y = 0. With ItemHeight 20, row 3 starts at 40, and a separator
  ''' line is drawn at the top of row 2 and every later row.
  ''' </summary>
  Protected Overrides Sub OnPaint(pe As PaintEventArgs)
    Dim bHasEnableChanged As Boolean = False

    Try
      ' The first paint after Enabled changes sends every row through RepaintAt, so their fills
      ' switch between the enabled and disabled brushes.
      If Enabled <> m_LastEnabledState Then
        bHasEnableChanged = True
        m_LastEnabledState = Enabled
      End If
      If (m_IsBlockMode) Then
        pe.Graphics.DrawString(GetRowText(0), Font, RowForeBrush(0), m_BlockRect, m_StrFormat)
      Else
        Dim iYPos As Integer = 0
        For i As Integer = 1 To m_NumberOfRows
          If i > 1 Then
            pe.Graphics.DrawLine(Pens.Black, 0, iYPos, Width - 1, iYPos)
          End If
          ' Rows that are edited, have a non-default color or have a custom cell need their own
          ' fill. Plain rows are drawn in black straight over the background.
          If (bHasEnableChanged OrElse ShouldPaintEdited(i)) OrElse
             ((m_EnableCustomColors AndAlso m_RowColors(i) <> CustomColors.Column) OrElse
             (m_CustomCells(i) IsNot Nothing)) Then
            RepaintAt(pe.Graphics, i, iYPos)
          Else
            pe.Graphics.DrawString(GetRowText(i), Font, Brushes.Black, New RectangleF(0, iYPos + 1, Width, m_ItemHeight), m_StrFormat)
          End If
          iYPos += m_ItemHeight
        Next
      End If
    Catch
    End Try
    ' Drawn in its own Try block so the border still appears if row drawing fails.
    Try
      pe.Graphics.DrawRectangle(Pens.Black, m_Rect)
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Row 0 is the block slot, so it invalidates the whole control. In row mode other rows are drawn
  ''' at once on a new Graphics at Y = (Row - 1) × ItemHeight; in block mode they draw nothing.
  ''' </summary>
  Private Sub RepaintRow(Row As Integer)
    Try
      If Row = 0 Then
        Invalidate()
        Return
      End If
      If Not m_IsBlockMode Then
        Dim G As Graphics = CreateGraphics()
        RepaintAt(G, Row, (Row - 1) * m_ItemHeight)
        G.Dispose()
      End If
    Catch
    End Try
  End Sub
  Private Sub RepaintAt(G As Graphics, Row As Integer, Y As Integer)
    Try
      ' The fill is inset one pixel on the left, right and top, and ends just above the next row's
      ' separator, so border and separator lines are not painted over.
      G.FillRectangle(RowBackBrush(Row), New Rectangle(1, Y + 1, Width - 2, m_ItemHeight - 1))
      G.DrawString(GetRowText(Row), Font, RowForeBrush(Row), New RectangleF(0, Y + 1, Width, m_ItemHeight), m_StrFormat)
    Catch
    End Try
  End Sub
#End Region

#Region "Mouse"
  ''' <summary>
  ''' A custom cell's text takes precedence over the row's own text whenever it is not Nothing.
  ''' </summary>
  Private Function GetRowText(Row As Integer) As String
    If m_CustomCells IsNot Nothing AndAlso
       m_CustomCells(Row) IsNot Nothing AndAlso
       m_CustomCells(Row).Text IsNot Nothing Then
      Return m_CustomCells(Row).Text
    End If
    Return m_RowTexts(Row)
  End Function
  ''' <summary>
  ''' Block mode selects slot 0 as soon as the pointer enters.
  ''' </summary>
  Private Sub Column_MouseEnter(sender As Object, e As EventArgs) Handles Me.MouseEnter
    Try
      If Enabled AndAlso m_IsBlockMode Then
        m_SelectedRow = 0
        RaiseEvent SelectionChanged(0)
      End If
    Catch
    End Try
  End Sub

  Private Sub Column_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
    Dim Row As Integer
    Dim LastSelectedRow As Integer
    Try
      If Enabled Then
        If m_IsBlockMode Then
          If m_SelectedRow <> 0 Then
            m_SelectedRow = 0
            RaiseEvent SelectionChanged(0)
          End If
        Else
          ' A result of 0 means the pointer is past the last row. It becomes the selection, and
          ' RepaintRow(0) then invalidates the whole control.
          Row = RowFromHeight(e.Y)
          If Row <> m_SelectedRow Then
            LastSelectedRow = m_SelectedRow
            m_SelectedRow = Row
            ' The old selection is restored only when it was a real row; -1 has nothing to
            ' repaint.
            If LastSelectedRow > 0 Then
              RepaintRow(LastSelectedRow)
            End If
            RepaintRow(Row)
            RaiseEvent SelectionChanged(m_SelectedRow)
          End If
        End If
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' Maps a pixel offset to a 1-based row, where each row includes its bottom edge. With ItemHeight
  ''' 20, Y = 0 to 20 gives row 1 and Y = 21 to 40 gives row 2. A negative Y, a Y past the last row
  ''' or a zero ItemHeight gives 0.
  ''' </summary>
  Private Function RowFromHeight(Y As Integer) As Integer
    Dim CummulHeight As Integer
    Dim LastHeight As Integer
    Try
      If m_ItemHeight = 0 Then
        Return 0
      ElseIf Y = 0 Then
        Return 1
      Else
        LastHeight = 0
        CummulHeight = 0
        For i As Integer = 1 To m_NumberOfRows
          LastHeight = CummulHeight
          CummulHeight += m_ItemHeight
          If (Y > LastHeight) And ((Y <= CummulHeight)) Then
            Return i
          End If
        Next
      End If
    Catch
    End Try
    Return 0
  End Function
  ''' <summary>
  ''' Whenever the control is enabled, clears the selection, restores the previously hovered row's
  ''' fill and raises SelectionChanged(-1).
  ''' </summary>
  Private Sub valrevexColumn_MouseLeave(sender As Object, e As EventArgs) Handles Me.MouseLeave
    Dim LastSelectedRow As Integer
    Try
      If Enabled Then
        If m_IsBlockMode Then
          If m_SelectedRow <> -1 Then
            m_SelectedRow = -1
          End If
        Else
          LastSelectedRow = m_SelectedRow
          m_SelectedRow = -1
          If LastSelectedRow > 0 Then
            RepaintRow(LastSelectedRow)
          End If
        End If
        RaiseEvent SelectionChanged(-1)
      End If
    Catch
    End Try
  End Sub
  ''' <summary>
  ''' RowFromY clamps to the last row, so a press anywhere below the rows still records the last
  ''' row.
  ''' </summary>
  Private Sub Column_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
    Try
      If Enabled Then
        m_LastClickedRow = RowFromY(e.Y)
      End If
    Catch
    End Try
  End Sub

  ''' <summary>
  ''' In row mode it copies the row's own text from m_RowTexts. An empty string goes to the
  ''' clipboard when no row has been clicked.
  ''' </summary>
  Private Sub Copy_Click(sender As Object, e As EventArgs)
    If m_IsBlockMode Then
      Clipboard.SetDataObject(MyBase.Text)
    Else
      If m_LastClickedRow < 0 Then
        Clipboard.SetDataObject("")
      Else
        Clipboard.SetDataObject(m_RowTexts(m_LastClickedRow))
      End If
    End If
  End Sub
#End Region
#End Region
#Region "Helpers"
  ''' <summary>
  ''' A custom cell's Edited value, when set, overrides the row's edited flag in both directions.
  ''' </summary>
  Private Function ShouldPaintEdited(Row As Integer) As Boolean
    If m_CustomCells(Row) IsNot Nothing AndAlso _
       m_CustomCells(Row).Edited IsNot Nothing Then
      Return m_CustomCells(Row).Edited
    End If
    Return m_RowEdited(Row)
  End Function
  ''' <summary>
  ''' Precedence runs as follows: a disabled control gives WhiteSmoke; a hovered row gives read-only
  ''' before edited before plain selection; then a custom cell color, then Wheat for edited rows,
  ''' then Gainsboro when custom colors are off, else the row's color.
  ''' </summary>
  Private Function RowBackBrush(Row As Integer) As Brush
    If Not Enabled Then
      Return Brushes.WhiteSmoke
    End If
    If m_SelectedRow = Row Then
      If (m_RowReadOnly(Row)) Then
        Return m_BrushSelReadOnly
      ElseIf (ShouldPaintEdited(Row)) Then
        Return m_BrushSelEdit
      End If
      Return m_BrushSelected
    End If
    If m_CustomCells(Row) IsNot Nothing AndAlso
       m_CustomCells(Row).Color IsNot Nothing Then
      Return BackBrush(m_CustomCells(Row).Color)
    ElseIf ShouldPaintEdited(Row) Then
      Return Brushes.Wheat
    ElseIf Not m_EnableCustomColors Then
      Return Brushes.Gainsboro
    End If
    Return BackBrush(m_RowColors(Row))
  End Function
  ''' <summary>
  ''' A custom cell color chooses the text brush even on a hovered or edited row. Otherwise hovered
  ''' and edited rows use black, which stays readable on the selection and Wheat fills.
  ''' </summary>
  Private Function RowForeBrush(Row As Integer) As Brush
    If Not Enabled Then Return Brushes.DarkGray
    If (m_CustomCells(Row) IsNot Nothing) AndAlso
       (m_CustomCells(Row).Color IsNot Nothing) Then
      Return ForeBrush(m_CustomCells(Row).Color)
    End If
    If Not m_EnableCustomColors Then Return Brushes.Black
    If m_SelectedRow = Row Then Return Brushes.Black
    If ShouldPaintEdited(Row) Then Return Brushes.Black
    Return ForeBrush(m_RowColors(Row))
  End Function
  Private Sub AdjustSelBrushes()
    'Adjust the READONLY & EDIT brushes depending on the Selected one
    Dim SelColor As Color
    ' The read-only brush is the selected color lightened by ControlPaint.Light. The edit brush
    ' below mixes the selected color byte by byte with Wheat, the fill of unselected edited rows.
    Dim ListColor As Color = ControlPaint.Light(m_BrushSelected.Color, 1.72)
    If m_BrushSelReadOnly Is Nothing Then
      m_BrushSelReadOnly = New SolidBrush(ListColor)
    Else
      m_BrushSelReadOnly.Color = ListColor
    End If

    ' On a little-endian machine the ToArgb bytes run B, G, R, A. Indices 0 to 2 therefore average
    ' blue, green and red, and alpha keeps the selected value. For example, Yellow gives ARGB 255,
    ' 249, 238, 89. Halving before adding keeps each sum at 254 or less, so CByte cannot overflow.
    Dim bSelColor() As Byte = BitConverter.GetBytes(m_BrushSelected.Color.ToArgb)
    Dim bColor() As Byte = BitConverter.GetBytes(Color.Wheat.ToArgb)
    For i As Integer = 0 To 2
      'the byte of EditBrush is half the following halfs:
      'Selected color
      'wheat color
      bSelColor(i) = CByte(bSelColor(i) \ 2 + bColor(i) \ 2)
    Next
    ' ToInt32 reads the bytes in the same order GetBytes wrote them, which rebuilds the packed
    ' ARGB value.
    SelColor = Color.FromArgb(BitConverter.ToInt32(bSelColor, 0))
    If m_BrushSelEdit Is Nothing Then
      m_BrushSelEdit = New SolidBrush(SelColor)
    Else
      m_BrushSelEdit.Color = SelColor
    End If
  End Sub
#End Region
End Class
