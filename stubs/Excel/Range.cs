// Stand-in for Excel's Range and the Borders, Font and Interior it hands out (see Application.cs).
using System;

namespace Excel
{
    public class Range
    {
        private readonly Worksheet m_Sheet;

        internal Range(Worksheet sheet, int firstRow, int firstColumn, int lastRow, int lastColumn)
        {
            m_Sheet = sheet;
            FirstRow = firstRow;
            FirstColumn = firstColumn;
            LastRow = lastRow;
            LastColumn = lastColumn;
            Borders = new Borders(this);
            Font = new Font(this);
            Interior = new Interior(this);
        }

        internal int FirstRow { get; private set; }
        internal int FirstColumn { get; private set; }
        internal int LastRow { get; private set; }
        internal int LastColumn { get; private set; }

        public Borders Borders { get; private set; }
        public Font Font { get; private set; }
        public Interior Interior { get; private set; }

        /// <summary>
        /// The whole columns of this range (the rows in use).
        /// </summary>
        public Range EntireColumn
        {
            get { return new Range(m_Sheet, 1, FirstColumn, Math.Max(LastRow, m_Sheet.LastRow), LastColumn) { m_WholeColumns = true }; }
        }

        private bool m_WholeColumns;

        public string NumberFormat
        {
            set { ForEachCell(cell => cell.NumberFormat = value); }
        }

        /// <summary>
        /// A two-dimensional array fills the range from its top-left cell; any other value goes into every cell.
        /// </summary>
        public object Value2
        {
            set
            {
                var array = value as Array;
                if (array != null && array.Rank == 2)
                {
                    int rowBase = array.GetLowerBound(0), columnBase = array.GetLowerBound(1);
                    for (int row = 0; row < array.GetLength(0) && FirstRow + row <= LastRow; row++)
                        for (int column = 0; column < array.GetLength(1) && FirstColumn + column <= LastColumn; column++)
                            m_Sheet.GetCell(FirstRow + row, FirstColumn + column).Value = array.GetValue(rowBase + row, columnBase + column);
                }
                else
                {
                    ForEachCell(cell => cell.Value = value);
                }
            }
        }

        public void AutoFit()
        {
            for (int column = FirstColumn; column <= LastColumn; column++)
                m_Sheet.AutoFitColumns.Add(column);
        }

        internal void ForEachCell(Action<Cell> action)
        {
            if (m_WholeColumns)
                return;
            for (int row = FirstRow; row <= LastRow; row++)
                for (int column = FirstColumn; column <= LastColumn; column++)
                    action(m_Sheet.GetCell(row, column));
        }
    }

    public class Borders
    {
        private readonly Range m_Range;

        internal Borders(Range range)
        {
            m_Range = range;
        }

        /// <summary>
        /// 1 left, 2 right, 3 top, 4 bottom side of every cell of the range.
        /// </summary>
        public Border this[int index]
        {
            get { return new Border(m_Range, index); }
        }
    }

    public class Border
    {
        private readonly Range m_Range;
        private readonly int m_Index;

        internal Border(Range range, int index)
        {
            m_Range = range;
            m_Index = index;
        }

        /// <summary>
        /// Any line style other than none (-4142) draws a thin line.
        /// </summary>
        public int LineStyle
        {
            set
            {
                bool on = value != -4142;
                m_Range.ForEachCell(cell =>
                {
                    switch (m_Index)
                    {
                        case 1: cell.LeftBorder = on; break;
                        case 2: cell.RightBorder = on; break;
                        case 3: cell.TopBorder = on; break;
                        case 4: cell.BottomBorder = on; break;
                    }
                });
            }
        }
    }

    public class Font
    {
        private readonly Range m_Range;

        internal Font(Range range)
        {
            m_Range = range;
        }

        public bool Bold
        {
            set { m_Range.ForEachCell(cell => cell.Bold = value); }
        }
    }

    public class Interior
    {
        private readonly Range m_Range;

        internal Interior(Range range)
        {
            m_Range = range;
        }

        /// <summary>
        /// A BGR colour value (red in the low byte).
        /// </summary>
        public int Color
        {
            set { m_Range.ForEachCell(cell => cell.Color = value); }
        }
    }
}
