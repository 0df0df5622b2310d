/*
 * Draws one printed page of a report item as a WPF control, doing all of its work in OnRender.
 * Every page starts with a header band: the item title on the left, the current time and a
 * one-based page number on the right, and a rule beneath. Below it, a Visual item is rasterized
 * into a bitmap and drawn as an image. A table item instead gets a gray column header row followed
 * by the slice of grid rows this page was given. The font, margin and header height properties are
 * read while rendering, so they must be set before the page is rendered.
 */
using System;
using System.Collections.Generic;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Media;
using System.Windows.Media.Imaging;
using System.Linq;

namespace TrafficAnalyser
{
    using Font=System.Drawing.Font;

    internal class PrintReportPage : UserControl
    {
        private readonly int mCurrentPageNumber;
        /// <summary>
        /// Index into the grid's Items of the first row drawn on this page; mNumberOfItems rows are
        /// drawn from here.
        /// </summary>
        private readonly int mCurrentRow;
        /// <summary>
        /// Row height in pixels, used for the blank gap, the column header row and each data row.
        /// </summary>
        private readonly int mItemHeight;
        private readonly int mNumberOfItems;
        private readonly PrintItem mPrintItem;
        /// <summary>
        /// One scale applied to every column's ActualWidth, so the columns keep their on-screen
        /// proportions while shrinking to fit.
        /// </summary>
        private readonly double mWidthCoefficient;

        public PrintReportPage(PrintItem printItem,
                               int currentRow,
                               int pageNumber,
                               int numOfItems,
                               int itemHeight,
                               double widthCoefficient)
        {
            mPrintItem = printItem;
            mCurrentRow = currentRow;
            mCurrentPageNumber = pageNumber;
            mNumberOfItems = numOfItems;
            mItemHeight = itemHeight;
            mWidthCoefficient = widthCoefficient;
        }


        #region read-write props

        public int HeaderHeight { private get; set; }
        public Font ItemFont { private get; set; }
        public int MaxItemsPerPage { private get; set; }
        public int PageMargin { private get; set; }

        #endregion

        protected override void OnRender(DrawingContext dc)
        {
            var pos = new Point(0, 0);
            // The WPF typeface is built from the GDI+ font's family name; the size is passed
            // separately for each piece of text.
            var typeface = new Typeface(ItemFont.FontFamily.Name);
            dc.DrawText(MakeText(mPrintItem.Title, typeface, 12), pos);
            // mCurrentPageNumber is zero-based, hence the +1 in the printed page number.
            var dateAndPageText = MakeText(String.Format("{0}   Page {1}", DateTime.Now, mCurrentPageNumber + 1), typeface,
                                      12);
            // Right-aligns the date and page text, keeping both page margins clear of the control
            // width.
            pos.X = Width - dateAndPageText.Width - PageMargin*2;
            dc.DrawText(dateAndPageText, pos);
            pos.X = 0;
            pos.Y += HeaderHeight;
            // The 1-unit black rule spans the full control width at the bottom of the header band.
            dc.DrawLine(new Pen(Brushes.Black, 1), pos, new Point(Width, pos.Y));

            switch (mPrintItem.PrintItemType)
            {
                case PrintItem.PrintTypes.Visual:
                    // With no visual, the page holds only the header.
                    if (mPrintItem.VisualData == null)
                    {
                        return;
                    }
                    // The visual is painted at its own bounds size, from the origin, into a 96-dpi
                    // bitmap. The bitmap is as wide as the page and as tall as the space under the
                    // header, so any part beyond that is cropped.
                    var bounds = VisualTreeHelper.GetDescendantBounds(mPrintItem.VisualData);
                    var rtb = new RenderTargetBitmap((int) Width, (int) (Height - HeaderHeight - 5), 96d,
                                                     96d, PixelFormats.Pbgra32);

                    var dv = new DrawingVisual();
                    using (DrawingContext dc2 = dv.RenderOpen())
                    {
                        var vb = new VisualBrush(mPrintItem.VisualData);
                        dc2.DrawRectangle(vb, null, new Rect(new Point(), bounds.Size));
                    }

                    rtb.Render(dv);

                    var image = new Image { Source = rtb };
                    // The Image element only carries the bitmap as its Source. The image is drawn
                    // one header height below the rule, which puts it at Y 50 with a header height
                    // of 25.
                    dc.DrawImage(image.Source, new Rect {X = 0, Y = pos.Y + HeaderHeight, Height = image.Source.Height, Width = image.Source.Width});
                    break;
                case PrintItem.PrintTypes.Table:
                    pos.X = 0;
                    // Leaves one row height blank under the rule before the column header row;
                    // this matches the two row heights that PrintItem reserves.
                    pos.Y += mItemHeight;

                    var columnsAmount = mPrintItem.GridData.Columns.Count(column => column.Visibility == Visibility.Visible);

                    var cellBounds = new System.Drawing.RectangleF[columnsAmount];
                    // Indexed by DisplayIndex, so columns print in the on-screen order; a row
                    // holds its values in collection order (each column binds "[index]"), so
                    // valueIndex maps a display position to the column's value in the row.
                    var validColumn = new bool[mPrintItem.GridData.Columns.Count];
                    var valueIndex = new int[mPrintItem.GridData.Columns.Count];
                    var validColumnIndex = 0;
                    foreach (DataGridColumn column in mPrintItem.GridData.Columns.OrderBy(c => c.DisplayIndex))
                    {
                        validColumn[column.DisplayIndex] = column.Visibility == Visibility.Visible;
                        valueIndex[column.DisplayIndex] = mPrintItem.GridData.Columns.IndexOf(column);
                        if (validColumn[column.DisplayIndex])
                        {
                            // Walking the columns in display order lets each visible cell start at
                            // the right edge of the previous visible cell. For example, widths 100
                            // and 80 at coefficient 0.5 place the cells at X 0..50 and 50..90.
                            cellBounds[validColumnIndex].X = validColumnIndex == 0 ? 0 : cellBounds[validColumnIndex - 1].Right;
                            cellBounds[validColumnIndex].Y = (float) pos.Y;
                            cellBounds[validColumnIndex].Width = (float) (column.ActualWidth*mWidthCoefficient);
                            cellBounds[validColumnIndex].Height = mItemHeight;

                            //drawing cell border
                            dc.DrawRectangle(Brushes.Gray, new Pen(Brushes.Black, 1),
                                             new Rect(cellBounds[validColumnIndex].X,
                                                      cellBounds[validColumnIndex].Y,
                                                      cellBounds[validColumnIndex].Width,
                                                      cellBounds[validColumnIndex].Height));

                            //drawing cell text
                            var cellText = MakeText(column.Header.ToString(), typeface, (int) ItemFont.Size);
                            // Header text is centred both horizontally and vertically in its cell;
                            // (int) truncates the font size, so 9.4 becomes 9.
                            dc.DrawText(cellText,
                                        new Point(
                                            (cellBounds[validColumnIndex].Width - cellText.Width)/2d + cellBounds[validColumnIndex].X,
                                            (cellBounds[validColumnIndex].Height - cellText.Height)/2d +
                                            cellBounds[validColumnIndex].Y));
                            validColumnIndex++;
                        }
                    }

                    for (var i = mCurrentRow; i < mCurrentRow + mNumberOfItems; i++)
                    {
                        // Each grid item is cast to List<object>, holding one value per column in
                        // column collection order.
                        var row = (List<object>) mPrintItem.GridData.Items[i];
                        // cellBounds[0] still holds the Y of the previous row (or of the header
                        // row), so its Bottom is where this row starts; each row therefore moves
                        // down by one row height.
                        pos.Y = cellBounds[0].Bottom;
                        validColumnIndex = 0;
                        // j is a display position, and hidden positions are skipped.
                        // validColumnIndex counts only visible positions, so it lines up with
                        // cellBounds.
                        for (var j = 0; j < row.Count; j++)
                        {
                            if (validColumn[j])
                            {
                                var cellData = row[valueIndex[j]];
                                // Only Y changes from row to row; X, width and height are reused
                                // from the header row.
                                cellBounds[validColumnIndex].Y = (float) pos.Y;
                                //drawing cell border
                                dc.DrawRectangle(null, new Pen(Brushes.Black, 1),
                                                 new Rect(cellBounds[validColumnIndex].X,
                                                          cellBounds[validColumnIndex].Y,
                                                          cellBounds[validColumnIndex].Width,
                                                          cellBounds[validColumnIndex].Height));
                                //drawing cell text
                                var cellText = MakeText(cellData, typeface, (int) ItemFont.Size);
                                // Data text is left-aligned with a 1-unit inset and vertically
                                // centred.
                                dc.DrawText(cellText,
                                            new Point
                                                {
                                                    X = cellBounds[validColumnIndex].X + 1,
                                                    Y = (cellBounds[validColumnIndex].Height - cellText.Height)/2d +
                                                        cellBounds[validColumnIndex].Y
                                                });
                                validColumnIndex++;
                            }
                        }
                    }
                    break;
            }
        }

        /// <summary>
        /// Turns any value into black left-to-right text using the current culture. A null value
        /// becomes an empty string, and other values go through Convert.ToString.
        /// </summary>
        private static FormattedText MakeText(object valueToText,
                                              Typeface typeface, int fontSize)
        {
            string str = String.Empty;
            if (valueToText != null)
            {
                str = Convert.ToString(valueToText);
            }

            return new FormattedText(str,
                                     System.Globalization.CultureInfo.CurrentCulture,
                                     FlowDirection.LeftToRight,
                                     typeface, fontSize, Brushes.Black);
        }
    }
}
