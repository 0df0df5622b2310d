/*
 * Describes one piece of a printed report, either the rows of a DataGrid or one WPF Visual, and
 * works out how it splits into pages. For tables the values form a chain that starts from
 * PageSize, so PageSize must be set first. The visible column widths give the width coefficient,
 * which scales the grid's font size. The font's height then gives the rows per page, which give
 * the page count.
 */
using System.Windows.Controls;
using System.Windows.Media;
using System.Windows.Documents;

namespace TrafficAnalyser
{
    using System;
    using Font = System.Drawing.Font;

    public class PrintItem
    {
        public PrintItem(PrintTypes printType, string title)
        {
            PrintItemType = printType;
            Title = title;
        }

        public enum PrintTypes
        {
            Table,
            Visual
        }

        #region private constants

        private const int HeaderHeight = 25;
        private const int PageMargin = 75;

        /// <summary>
        /// Tables scale the grid font size by the width coefficient less 0.06 and clamp the result
        /// to 6..10. For example, size 12 at coefficient 1 gives 11.28, which is clamped to 10, and
        /// at coefficient 0.5 gives 5.28, which is raised to 6. Visuals always use 10.
        /// </summary>
        private float ItemFontSize
        {
            get
            {
                var size = 10f;
                if (PrintItemType == PrintTypes.Table)
                {
                    size = (float) (GridData.FontSize*(WidthCoefficient - 1*0.06));
                    if (size > 10)
                    {
                        size = 10;
                    }
                    else if (size < 6)
                    {
                        size = 6;
                    }
                }
                return size;

            }
        }
        #endregion

        #region readonly props

        public Font ItemFont
        {
            get { return new Font("Tahoma", ItemFontSize); }
        }

        #endregion

        #region read-write props

        /// <summary>
        /// Zero-based first page number of this item within the whole document; the paginator
        /// assigns it, and LastPageInBatch below, one item after another.
        /// </summary>
        public int FirstPageInBatch { get; set; }

        public DataGrid GridData { get; set; }

        /// <summary>
        /// A table page holds the page height less both margins, the header band and two row
        /// heights: one for the blank gap and one for the column header row drawn above the data.
        /// For example, height 1056 with a row height of 16 leaves 849, which gives 53 rows.
        /// </summary>
        public int ItemsPerPage
        {
            get
            {
                switch (PrintItemType)
                {
                    case PrintTypes.Visual:
                        return 1;
                    case PrintTypes.Table:
                        double itemHeight = ItemFont.Height;
                        double maxTableHeight = PageSize.Height - PageMargin*2 - HeaderHeight - itemHeight*2;
                        return (int) (maxTableHeight/itemHeight);
                }
                return 0;
            }
        }

        public int LastPageInBatch { get; set; }

        public System.Windows.Size PageSize { private get; set; }

        public PrintTypes PrintItemType { get; private set; }
        public string Title { get; private set; }

        public int TotalItems
        {
            get
            {
                switch (PrintItemType)
                {
                    case PrintTypes.Visual:
                        return 1;
                    case PrintTypes.Table:
                        return GridData.Items.Count;
                }
                return 0;
            }
        }

        /// <summary>
        /// Rounds up, so 120 rows at 53 per page give 3 pages; an empty table gives 0 pages.
        /// </summary>
        public int TotalPages
        {
            get { return (int) Math.Ceiling((double)TotalItems/ItemsPerPage); }
        }

        public Visual VisualData { get; set; }

        public double WidthCoefficient
        {
            get
            {
                if (PrintItemType == PrintTypes.Table)
                {
                    double columnsTotalWidth = 0;
                    foreach (var column in GridData.Columns)
                    {
                        if (column.Visibility == System.Windows.Visibility.Visible)
                        {
                            columnsTotalWidth += (float) column.Width.DisplayValue;
                        }
                    }
                    // Shrinks when the visible columns exceed the width inside the margins, and
                    // then fits them to that width.
                    if (columnsTotalWidth > PageSize.Width - 2*PageMargin)
                    {
                        return (PageSize.Width - 2*PageMargin)/columnsTotalWidth;
                    }
                }
                return 1;
            }
        }

        #endregion
    }
}
