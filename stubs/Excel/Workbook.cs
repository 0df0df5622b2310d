// Stand-in for Excel's Workbook, Sheets and Worksheet (see Application.cs).
using System;
using System.Collections.Generic;
using System.Linq;
using ClosedXML.Excel;

namespace Excel
{
    public class Workbook
    {
        public Workbook()
        {
            Sheets = new Sheets(this);
            Sheets.Add();
        }

        public Sheets Sheets { get; private set; }

        /// <summary>
        /// The file the workbook was written to, or null.
        /// </summary>
        public string FullName { get; private set; }

        /// <summary>
        /// Writes every sheet, in tab order, with its values, text formats, bold fonts, fill colours,
        /// borders and fitted column widths.
        /// </summary>
        public void SaveAs(string fileName)
        {
            using (var workbook = new XLWorkbook())
            {
                foreach (Worksheet sheet in Sheets.Items)
                    sheet.WriteTo(workbook.Worksheets.Add(sheet.Name));
                workbook.SaveAs(fileName);
            }
            FullName = fileName;
        }
    }

    public class Sheets
    {
        private readonly Workbook m_Workbook;
        private int m_Created;
        internal readonly List<Worksheet> Items = new List<Worksheet>();

        internal Sheets(Workbook workbook)
        {
            m_Workbook = workbook;
        }

        internal Worksheet Active { get; set; }

        public int Count
        {
            get { return Items.Count; }
        }

        /// <summary>
        /// Sheets are numbered from 1 in tab order.
        /// </summary>
        public Worksheet this[int index]
        {
            get { return Items[index - 1]; }
        }

        /// <summary>
        /// Inserts a new sheet before the active one and makes it active.
        /// </summary>
        public Worksheet Add()
        {
            var sheet = new Worksheet(this, "Sheet" + (++m_Created));
            int position = Active == null ? Items.Count : Items.IndexOf(Active);
            Items.Insert(position, sheet);
            Active = sheet;
            return sheet;
        }
    }

    public class Worksheet
    {
        private readonly Sheets m_Sheets;
        internal readonly Dictionary<Tuple<int, int>, Cell> CellsByPosition = new Dictionary<Tuple<int, int>, Cell>();
        internal readonly HashSet<int> AutoFitColumns = new HashSet<int>();

        internal Worksheet(Sheets sheets, string name)
        {
            m_Sheets = sheets;
            Name = name;
            Cells = new CellsIndexer(this);
            Range = new RangeIndexer(this);
        }

        public string Name { get; set; }

        /// <summary>
        /// Cells[row, column]: a one-cell range (numbered from 1).
        /// </summary>
        public CellsIndexer Cells { get; private set; }

        /// <summary>
        /// Range[cell1, cell2]: the block between two ranges' corners.
        /// </summary>
        public RangeIndexer Range { get; private set; }

        public void Activate()
        {
            m_Sheets.Active = this;
        }

        /// <summary>
        /// Removes the sheet; the next one (or the last) becomes active.
        /// </summary>
        public void Delete()
        {
            int index = m_Sheets.Items.IndexOf(this);
            m_Sheets.Items.Remove(this);
            if (m_Sheets.Active == this)
                m_Sheets.Active = m_Sheets.Items.Count == 0 ? null : m_Sheets.Items[Math.Min(index, m_Sheets.Items.Count - 1)];
        }

        internal Cell GetCell(int row, int column)
        {
            Cell cell;
            var key = Tuple.Create(row, column);
            if (!CellsByPosition.TryGetValue(key, out cell))
            {
                cell = new Cell();
                CellsByPosition.Add(key, cell);
            }
            return cell;
        }

        internal int LastRow
        {
            get { return CellsByPosition.Count == 0 ? 1 : CellsByPosition.Keys.Max(k => k.Item1); }
        }

        internal void WriteTo(IXLWorksheet target)
        {
            foreach (var entry in CellsByPosition)
            {
                Cell cell = entry.Value;
                IXLCell xlCell = target.Cell(entry.Key.Item1, entry.Key.Item2);

                if (cell.NumberFormat == "@")
                {
                    xlCell.Style.NumberFormat.Format = "@";
                    xlCell.SetValue(cell.Value == null ? string.Empty : Convert.ToString(cell.Value));
                }
                else if (cell.Value != null)
                {
                    xlCell.SetValue(XLCellValue.FromObject(cell.Value));
                }

                if (cell.Bold)
                    xlCell.Style.Font.Bold = true;
                if (cell.Color.HasValue)
                {
                    // Excel colours are BGR: red in the low byte.
                    int bgr = cell.Color.Value;
                    xlCell.Style.Fill.BackgroundColor = XLColor.FromArgb(bgr & 0xFF, (bgr >> 8) & 0xFF, (bgr >> 16) & 0xFF);
                }
                if (cell.LeftBorder) xlCell.Style.Border.LeftBorder = XLBorderStyleValues.Thin;
                if (cell.RightBorder) xlCell.Style.Border.RightBorder = XLBorderStyleValues.Thin;
                if (cell.TopBorder) xlCell.Style.Border.TopBorder = XLBorderStyleValues.Thin;
                if (cell.BottomBorder) xlCell.Style.Border.BottomBorder = XLBorderStyleValues.Thin;
            }

            foreach (int column in AutoFitColumns)
            {
                try
                {
                    target.Column(column).AdjustToContents();
                }
                catch (Exception)
                {
                    // Measuring needs a font; without one the default width stays.
                }
            }
        }
    }

    public class CellsIndexer
    {
        private readonly Worksheet m_Sheet;

        internal CellsIndexer(Worksheet sheet)
        {
            m_Sheet = sheet;
        }

        public Range this[int row, int column]
        {
            get { return new Range(m_Sheet, row, column, row, column); }
        }
    }

    public class RangeIndexer
    {
        private readonly Worksheet m_Sheet;

        internal RangeIndexer(Worksheet sheet)
        {
            m_Sheet = sheet;
        }

        public Range this[object cell1, object cell2]
        {
            get
            {
                var first = (Range)cell1;
                var last = (Range)cell2;
                return new Range(m_Sheet, Math.Min(first.FirstRow, last.FirstRow), Math.Min(first.FirstColumn, last.FirstColumn),
                                 Math.Max(first.LastRow, last.LastRow), Math.Max(first.LastColumn, last.LastColumn));
            }
        }
    }

    internal class Cell
    {
        public object Value;
        public string NumberFormat;
        public bool Bold;
        public int? Color;
        public bool LeftBorder, RightBorder, TopBorder, BottomBorder;
    }
}
