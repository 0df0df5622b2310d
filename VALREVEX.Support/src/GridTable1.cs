/*
 * Displays a fixed grid of text cells with hover highlighting. GridTable1 owns a row-major array
 * of CCell objects. Each cell raises text and color events, and GridTable1 handles them by
 * redrawing just that cell at once through CreateGraphics. OnPaint redraws the whole grid and
 * resizes the control after CellWidth or GridSize changes. Mouse movement maps pixels to a 1-based
 * (column, row) point, moves the highlight and raises SelectionChanged; leaving the control clears
 * it to (0,0).
 */
using System;
using System.Drawing;
using System.ComponentModel;
using System.Windows.Forms;

namespace VALREVEX
{

    /// <summary>
    /// Row count, item height, string format, border rectangle and the custom-color flag are used
    /// here but inherited from GridBase1.
    /// </summary>
    public class GridTable1 : GridBase1
    {

        public GridTable1()
        {
            // The grid starts as one column; m_Cells is indexed [row, column] from zero, while
            // every public position is 1-based.
            m_CellWidth = 20;
            m_NumberOfCols = 1;
            m_Cells = new CCell[1, 1];
            // Each cell the constructor or GridSize creates is wired to RepaintCell, so changing
            // its text or color redraws it at once.
            m_Cells[0,0] = new CCell(1, 1);
            m_Cells[0, 0].CellTextChanged += new CellEventHandler(RepaintCell);
            m_Cells[0, 0].CellColorChanged += new CellEventHandler(RepaintCell);
            // Makes the first OnPaint size the control to the grid.
            m_DimsChanged = true;
            // (0,0) means no cell is highlighted, since real positions start at 1.
            m_SelectedPos.X = 0;
            m_SelectedPos.Y = 0;
            m_PaintSelection = true;
            m_BrushSelected = new SolidBrush(Color.Yellow);
            m_BoldFont = new Font(Font, FontStyle.Bold);

            this.MouseEnter += new EventHandler(this.Column_MouseEnter);
            this.MouseMove += new MouseEventHandler(this.Column_MouseMove);
            this.MouseLeave += new EventHandler(this.Column_MouseLeave);
            this.MouseDown += new MouseEventHandler(this.Column_MouseDown);
        }

        private int m_NumberOfCols;
        private int m_CellWidth;
        /// <summary>
        /// Set when cell width or grid size changes; OnPaint consumes it by resizing the control
        /// and clearing it.
        /// </summary>
        private bool m_DimsChanged;
        private bool m_PaintSelection;
        /// <summary>
        /// 1-based (column, row) of the hovered cell, or (0,0) for none.
        /// </summary>
        private Point m_SelectedPos;
        /// <summary>
        /// 1-based (column, row) from the last mouse-down, as returned by PosFromXY; it is not
        /// checked against the grid bounds.
        /// </summary>
        private Point m_LastClickedPos;
        private CCell[,] m_Cells;
        private SolidBrush m_BrushSelected;
        private Font m_BoldFont;
        private CellEventHandler SelectionChangedEvent;
        /// <summary>
        /// Raised with the new hovered position, including (0,0) when the mouse leaves the control.
        /// </summary>
        public event CellEventHandler SelectionChanged
        {
            add
            {
                SelectionChangedEvent = (CellEventHandler)System.Delegate.Combine(SelectionChangedEvent, value);
            }
            remove
            {
                SelectionChangedEvent = (CellEventHandler)System.Delegate.Remove(SelectionChangedEvent, value);
            }
        }


        /// <summary>
        /// Nulling the brush and font keeps a second Dispose from disposing them again and makes
        /// OnFontChanged skip rebuilding the font.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (m_BrushSelected != null)
            {
                m_BrushSelected.Dispose();
                m_BrushSelected = null;
            }
            if (m_BoldFont != null)
            {
                m_BoldFont.Dispose();
                m_BoldFont = null;
            }
            base.Dispose(disposing);
        }

        [Category("Appearance"), Description(""), DefaultValue(20)]
        public int CellWidth
        {
            get
            {
                return m_CellWidth;
            }
            set
            {
                // Only marks the size dirty; the control is resized on the next paint, which this
                // setter does not request.
                if (m_CellWidth != value)
                {
                    m_CellWidth = value;
                    m_DimsChanged = true;
                }
            }
        }

        [Category("Appearance"), Description("")]
        public Point GridSize
        {
            get
            {
                return new Point(m_NumberOfCols, m_NumberOfRows);
            }

            set
            {
                // Values of zero or less become 1. Cells in the overlap of old and new sizes are
                // kept with their text, color and handlers; other slots get fresh cells. Going
                // from 2 rows by 3 columns to 3 by 2 keeps the top-left 2 by 2, creates both cells
                // of row 3 and drops column 3.
                if (m_NumberOfCols != value.X || m_NumberOfRows != value.Y)
                {
                    m_NumberOfCols = value.X;
                    m_NumberOfRows = value.Y;
                    if (m_NumberOfCols <= 0)
                        m_NumberOfCols = 1;
                    if (m_NumberOfRows <= 0)
                        m_NumberOfRows = 1;
                    CCell[,] Cells = m_Cells;
                    m_Cells = new CCell[m_NumberOfRows, m_NumberOfCols];
                    if (Cells != null)
                    {
                        for (int I = 0; I <= m_NumberOfRows - 1; I++)
                        {
                            for (int J = 0; J <= m_NumberOfCols - 1; J++)
                            {
                                if (I <= Cells.GetUpperBound(0) && J <= Cells.GetUpperBound(1))
                                {
                                    m_Cells[I, J] = Cells[I, J];
                                }
                                else
                                {
                                    // CCell takes (row, col) but stores (col, row), matching
                                    // RepaintCell's X = column, Y = row.
                                    m_Cells[I, J] = new CCell(I + 1, J + 1);
                                    m_Cells[I, J].CellTextChanged += new CellEventHandler(RepaintCell);
                                    m_Cells[I, J].CellColorChanged += new CellEventHandler(RepaintCell);
                                }
                            }
                        }
                    }
                    m_DimsChanged = true;
                    this.Invalidate();
                }
            }
        }


        [Category("Appearance"), Description("The color of the row when it is selected (the mouse is over this row)."), DefaultValue(typeof(Color), "Yellow")]
        public Color SelectedColor
        {
            get
            {
                return m_BrushSelected.Color;
            }
            set
            {
                // Changes the shared brush in place; a cell already highlighted keeps its old
                // color until repainted.
                m_BrushSelected.Color = value;
            }
        }


        [Category("Appearance"), Description(""), DefaultValue(false)]
        public bool EnableCustomColors
        {
            get
            {
                return m_EnableCustomColors;
            }
            set
            {
                if (m_EnableCustomColors != value)
                {
                    m_EnableCustomColors = value;
                    this.Invalidate();
                }
            }
        }


        [Category("Appearance"), Description(""), DefaultValue(true)]
        public bool PaintSelected
        {
            get
            {
                return m_PaintSelection;
            }
            set
            {
                // No repaint is triggered here.
                m_PaintSelection = value;
            }
        }


        /// <summary>
        /// Row and Col are 1-based; values outside the grid throw IndexOutOfRangeException from the
        /// array.
        /// </summary>
        public CCell Cell(int Row, int Col)
        {
            return m_Cells[Row - 1, Col - 1];
        }

        public Point ClickedCell
        {
            get
            {
                return m_LastClickedPos;
            }
        }

        /// <summary>
        /// CCell.Reset raises no events, so the whole control is invalidated afterwards instead.
        /// </summary>
        public virtual void Reset()
        {
            foreach (CCell C in m_Cells)
                C.Reset();
            this.Invalidate();
        }

        protected override void OnPaintBackground(PaintEventArgs pe)
        {
            PaintBackground(pe);
            return;
        }

        protected override void OnPaint(PaintEventArgs pe)
        {
            try
            {
                // Sizes the control to fit the grid plus one pixel for the closing grid line: 5
                // columns of width 20 give a width of 101. A zero cell width or item height leaves
                // that dimension unchanged.
                if (m_DimsChanged)
                {
                    if (m_CellWidth > 0)
                        Width = m_CellWidth * m_NumberOfCols + 1;
                    if (m_ItemHeight > 0)
                        Height = m_ItemHeight * m_NumberOfRows + 1;
                    m_DimsChanged = false;
                }
                int Y = 0;
                for (int I = 1; I <= m_NumberOfRows; I++)
                {
                    int X = 0;
                    for (int J = 1; J <= m_NumberOfCols; J++)
                    {
                        PaintTextAt(pe.Graphics, I, J, X, Y);
                        X += m_CellWidth;
                        // Vertical separators are drawn once, while painting the first row, and
                        // span the full control height.
                        if (I == 1 && J < m_NumberOfCols)
                        {
                            pe.Graphics.DrawLine(Pens.Black, X, 0, X, Height - 1);
                        }
                    }
                    Y += m_ItemHeight;
                    // Horizontal lines go only between rows; the outer edge comes from the border
                    // rectangle drawn in finally.
                    if (I < m_NumberOfRows)
                    {
                        pe.Graphics.DrawLine(Pens.Black, 0, Y, Width - 1, Y);
                    }
                }
            }
            catch (Exception)
            {
            }
            finally
            {
                try
                {
                    // The border is drawn even if painting the cells threw.
                    pe.Graphics.DrawRectangle(Pens.Black, m_Rect);
                }
                catch (Exception)
                {
                }
            }
        }

        /// <summary>
        /// Redraws one cell immediately, outside the paint cycle. Pos is 1-based (column, row);
        /// with a cell width of 20, column 3 starts at X = 40. The fill starts one pixel right of
        /// and below the cell origin and is narrower than the cell, so the grid lines are not
        /// painted over. Exceptions are swallowed.
        /// </summary>
        private void RepaintCell(System.Drawing.Point Pos)
        {
            try
            {
                int X = (Pos.X - 1) * m_CellWidth;
                int Y = (Pos.Y - 1) * m_ItemHeight;
                Graphics Gfx = CreateGraphics();
                if (m_PaintSelection && IsCellSelected(Pos.Y, Pos.X))
                {
                    Gfx.FillRectangle(m_BrushSelected, new Rectangle(X + 1, Y + 1, m_CellWidth - 2, m_ItemHeight - 1));
                }
                else
                {
                    Gfx.FillRectangle(Brushes.Gainsboro, new Rectangle(X + 1, Y + 1, m_CellWidth - 2, m_ItemHeight - 1));
                }
                PaintTextAt(Gfx, Pos.Y, Pos.X, X, Y);
                Gfx.Dispose();
            }
            catch (Exception)
            {
            }
        }

        private void PaintTextAt(Graphics G, int Row, int Col, int X, int Y)
        {
            Font F;
            RectangleF R;

            // Row and Col are 1-based; cells beyond the array are skipped without drawing.
            if (Row - 1 > m_Cells.GetUpperBound(0) || Col - 1 > m_Cells.GetUpperBound(1))
                return;

            R = new RectangleF(X, Y, m_CellWidth, m_ItemHeight);
            if (!EnableCustomColors)
            {
                G.DrawString(m_Cells[Row - 1, Col - 1].Text, Font, Brushes.Black, R, m_StrFormat);
            }
            else
            {
                // With custom colors on, cells whose color value is 10 or more are drawn in the
                // bold font.
                if ((int)m_Cells[Row - 1, Col - 1].Color < 10)
                {
                    F = Font;
                }
                else
                {
                    F = m_BoldFont;
                }
                G.DrawString(m_Cells[Row - 1, Col - 1].Text, F, CellForeBrush(Row, Col), R, m_StrFormat);
            }
        }

        protected override void OnFontChanged(EventArgs e)
        {
            try
            {
                // Skipped while m_BoldFont is null, as after Dispose.
                if (m_BoldFont != null)
                {
                    m_BoldFont.Dispose();
                    m_BoldFont = new Font(Font, FontStyle.Bold);
                }
            }
            catch (Exception)
            {
            }
        }

        private void Column_MouseEnter(object sender, System.EventArgs e)
        {
            try
            {
                if (Enabled == false)
                    return;
                // Entering only clears the stored position, without repainting or raising
                // SelectionChanged; the next MouseMove then highlights a cell.
                m_SelectedPos.X = 0;
                m_SelectedPos.Y = 0;
            }
            catch (Exception)
            {
            }
        }

        private void Column_MouseMove(object sender, System.Windows.Forms.MouseEventArgs e)
        {
            try
            {
                if (Enabled == false)
                    return;

                System.Drawing.Point Pos = PosFromXY(e.X, e.Y);
                // Work happens only when the pointer crosses into a different cell.
                if (!IsCellSelected(Pos.Y, Pos.X))
                {
                    System.Drawing.Point Last = m_SelectedPos;
                    m_SelectedPos = Pos;
                    if (m_PaintSelection)
                    {
                        // The previous cell is repainted first to drop its highlight; an empty
                        // point means there was none.
                        if (!Last.IsEmpty)
                            RepaintCell(Last);
                        RepaintCell(Pos);
                    }
                    if (SelectionChangedEvent != null)
                        SelectionChangedEvent.Invoke(m_SelectedPos);
                }
            }
            catch (Exception)
            {
            }
        }

        private void Column_MouseLeave(object sender, System.EventArgs e)
        {
            Point Last;

            try
            {
                if (Enabled == false)
                    return;
                Last = m_SelectedPos;
                m_SelectedPos.X = 0;
                m_SelectedPos.Y = 0;
                // Clearing m_SelectedPos before the repaint makes RepaintCell draw the old cell
                // unhighlighted.
                if (m_PaintSelection && !Last.IsEmpty)
                    RepaintCell(Last);
                if (SelectionChangedEvent != null)
                    SelectionChangedEvent.Invoke(m_SelectedPos);
            }
            catch (Exception)
            {
            }
        }

        private void Column_MouseDown(object sender, System.Windows.Forms.MouseEventArgs e)
        {
            try
            {
                if (Enabled == false)
                    return;
                m_LastClickedPos = PosFromXY(e.X, e.Y);
            }
            catch (Exception)
            {
            }
        }

        /// <summary>
        /// Compares against the 1-based hover position, so when nothing is hovered, (0,0) matches
        /// no real cell.
        /// </summary>
        private bool IsCellSelected(int Row, int Col)
        {
            if (Row != m_SelectedPos.Y)
                return false;
            if (Col != m_SelectedPos.X)
                return false;
            return true;
        }

        private Point PosFromXY(int X, int Y)
        {
            if (m_CellWidth == 0 || m_ItemHeight == 0)
                return new Point(0, 0);
            // Maps client pixels to a 1-based (column, row) point. With X = 45 and a cell width of
            // 20, 45/20 = 2.25 floors to 2, so column 3. The point (0,0) is used elsewhere to mean
            // "no cell".
            return new Point((int)System.Math.Floor((float)X / (float)m_CellWidth) + 1, (int)System.Math.Floor((float)Y / (float)m_ItemHeight) + 1);
        }

        /// <summary>
        /// Text is black when custom colors are off or the cell is highlighted; otherwise the brush
        /// comes from ForeBrush for the cell's color.
        /// </summary>
        private Brush CellForeBrush(int Row, int Col)
        {
            if (!m_EnableCustomColors)
                return Brushes.Black;

            if (IsCellSelected(Row, Col))
                return Brushes.Black;

            return ForeBrush(m_Cells[Row - 1, Col - 1].Color);
        }
    }



    /// <summary>
    /// Holds one cell's text and color and reports changes through events carrying its (column,
    /// row) position, which GridTable1 uses to repaint that cell.
    /// </summary>
    public class CCell
    {
        public CCell(int row, int col)
        {
            m_Pos = new System.Drawing.Point(col, row);
            m_Text = "";
            m_Color = GridBase1.CustomColors.Column;
        }

        private Point m_Pos;
        private string m_Text;
        private GridBase1.CustomColors m_Color;
        private CellEventHandler CellTextChangedEvent;
        private CellEventHandler CellColorChangedEvent;

        public event CellEventHandler CellTextChanged
        {
            add
            {
                CellTextChangedEvent = (CellEventHandler)System.Delegate.Combine(CellTextChangedEvent, value);
            }
            remove
            {
                CellTextChangedEvent = (CellEventHandler)System.Delegate.Remove(CellTextChangedEvent, value);
            }
        }

        public event CellEventHandler CellColorChanged
        {
            add
            {
                CellColorChangedEvent = (CellEventHandler)System.Delegate.Combine(CellColorChangedEvent, value);
            }
            remove
            {
                CellColorChangedEvent = (CellEventHandler)System.Delegate.Remove(CellColorChangedEvent, value);
            }
        }


        public string Text
        {
            get
            {
                return m_Text;
            }
            set
            {
                // Events fire only when the value actually changes.
                if (!(m_Text == value))
                {
                    m_Text = value;
                    if (CellTextChangedEvent != null)
                        CellTextChangedEvent.Invoke(m_Pos);
                }
            }
        }


        public GridBase1.CustomColors Color
        {
            get
            {
                return m_Color;
            }
            set
            {
                if (m_Color != value)
                {
                    m_Color = value;
                    if (CellColorChangedEvent != null)
                        CellColorChangedEvent.Invoke(m_Pos);
                }
            }
        }


        /// <summary>
        /// Raises no events, so the owner must repaint. Text becomes null, so a later Text = ""
        /// counts as a change and fires CellTextChanged.
        /// </summary>
        public void Reset()
        {
            m_Text = null;
            m_Color = GridBase1.CustomColors.Column;
        }
    }
}
