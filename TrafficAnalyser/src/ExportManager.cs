/*
 * Exports WPF DataGrid contents to a new Excel workbook, one worksheet per ExportItem.
 * ExportToExcel first copies each grid's exported columns and rows into an object array stored on
 * the item, while still on the calling thread. It then hands the items to a background thread that
 * drives Excel through late-bound COM calls. That thread writes each array to a sheet and formats
 * it, and the finally block releases the COM objects.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Controls;
using System.Threading;
using System.Windows;

namespace TrafficAnalyser
{
    public static class ExportManager
    {
        /// <summary>
        /// Registered with DataGrid as owner but read from columns; a null default means the
        /// visible header is used.
        /// </summary>
        private static readonly DependencyProperty HeaderForExportProperty =
      DependencyProperty.RegisterAttached("HeaderForExport", typeof(string), typeof(DataGrid), new PropertyMetadata(null));

        /// <summary>
        /// Defaults to true, so every column is exported unless it is explicitly set to false.
        /// </summary>
        private static readonly DependencyProperty IsExportedProperty =
      DependencyProperty.RegisterAttached("IsExported", typeof(bool), typeof(DataGrid), new PropertyMetadata(true));

        public static void ExportToExcel(this IEnumerable<ExportItem> exportItems)
        {
            Thread th = new Thread(new ParameterizedThreadStart(StartExport));
            // PrepareData runs here, before the thread starts, because grid columns and dependency
            // properties must be read on the thread that owns them.
            th.Start(PrepareData(exportItems));
        }

        private static void PrepareItemData(ExportItem exportItem)
        {
            // Keeps only exported columns that are bound or that have a SortMemberPath.
            List<DataGridColumn> DataColumns = exportItem.Grid.Columns.Where(x => GetIsExported(x)
                && (x is DataGridBoundColumn || !string.IsNullOrEmpty(x.SortMemberPath))).ToList();
            List<Object> Rows = exportItem.Grid.ItemsSource.Cast<Object>().ToList();
            // Row 0 holds the headers, so an empty ItemsSource still gives one header row.
            Object[,] Data = new Object[Rows.Count + 1, DataColumns.Count];

            for (int j = 0; j < DataColumns.Count; j++) 
            {
                DataGridColumn Column = DataColumns[j];
                Data[0, j] = GetHeader(Column);
                for (int i = 1; i <= Rows.Count; i++)
                {
                    // Each item must be a List<Object> whose index j matches the position of the
                    // column in the filtered list, not in the grid; otherwise the cast or index
                    // throws.
                    List<Object> RowData = (List<Object>)Rows[i - 1];
                    Data[i, j] = RowData[j];
                }
            }
            exportItem.PreparedData = Data;
        }

        private static string GetHeader(DataGridColumn column)
        {
            string header = GetHeaderForExport(column);
            // The export header wins; otherwise Header.ToString() is used, and a null Header gives
            // null.
            return header ?? (column.Header != null ? column.Header.ToString() : header);
        }

        private static string GetHeaderForExport(DataGridColumn element)
        {
            return (string)element.GetValue(HeaderForExportProperty);
        }

        private static bool GetIsExported(DataGridColumn element)
        {
            return (bool)element.GetValue(IsExportedProperty);
        }

        private static IEnumerable<ExportItem> PrepareData(IEnumerable<ExportItem> exportItems)
        {
            foreach (ExportItem exportItem in exportItems)
            {
                PrepareItemData(exportItem);
            }
            // The same sequence is returned and enumerated again later, so a lazily built sequence
            // would yield new items without PreparedData.
            return exportItems;
        }

        private static void StartExport(object exportItems) 
        {
            try
            {
                ExportItemsToExcel((IEnumerable<ExportItem>)exportItems);
            }
            catch (Exception ex)
            {
                // This catch keeps an exception on this thread from ending the process and reports
                // it instead.
                MessageBox.Show(ex.Message);
            }
        }

        public static void ExportItemsToExcel(IEnumerable<ExportItem> items)
        {
            dynamic ExcelApp = null;
            dynamic ExcelWorkBook = null;
            dynamic ExcelWorkSheet = null;
            dynamic TableRange = null;
            dynamic HeaderRange = null;

            Object[,] Data ;
            int RowsCount;
            int ColumnsCalculated;
            int LastRow;
            int LastColumn;


            try
            {
                ExcelApp = Microsoft.VisualBasic.Interaction.CreateObject("Excel.Application", string.Empty);
                ExcelApp.ScreenUpdating = false;
                ExcelWorkBook = ExcelApp.Workbooks.Add();
                // Deletes sheets until one is left, so the workbook holds only the default sheet
                // plus one sheet per item.
                while (ExcelWorkBook.Sheets.Count > 1)
                {
                    ExcelWorkBook.Sheets[1].Delete();
                    ExcelWorkBook.Sheets[1].Activate();
                }

                foreach (ExportItem item in items)
                {
                    ExcelWorkSheet = ExcelWorkBook.Sheets.Add();

                    Data = item.PreparedData;
                    RowsCount = Data.GetLength(0);
                    ColumnsCalculated = Data.GetLength(1);
                    // Sheet cells start at 1, so a header plus 3 rows (RowsCount 4) gives LastRow
                    // 4.
                    LastRow = 1 + RowsCount - 1;
                    LastColumn = 1 + ColumnsCalculated - 1;

                    // RowsCount is at least 1 from preparation, but a grid with no exported
                    // columns gives width 0. Returning then skips the remaining items and the
                    // lines that make Excel visible, though finally still runs.
                    if (RowsCount == 0 || ColumnsCalculated == 0) 
                    {
                        return;
                    }

                    TableRange = ExcelWorkSheet.Range[ExcelWorkSheet.Cells[1, 1], ExcelWorkSheet.Cells[LastRow, LastColumn]];
                    // The text format is applied before Value2 is set, so Excel stores the values
                    // as text instead of converting them.
                    TableRange.NumberFormat = "@";
                    TableRange.Value2 = Data;

                    for (int i = 1; i <= 4; i++)
                    {
                        TableRange.Borders[i].LineStyle = 1;
                    }
                    
                    TableRange.EntireColumn.AutoFit();

                    HeaderRange = ExcelWorkSheet.Range[ExcelWorkSheet.Cells[1, 1], ExcelWorkSheet.Cells[1, LastColumn]];

                    HeaderRange.Font.Bold = true;
                    // Packs three byte values into one integer, with the first shifted by 16 bits
                    // and the second by 8.
                    HeaderRange.Interior.Color = 189 * (int)Math.Pow(16, 4) + 129 * (int)Math.Pow(16, 2) + 78;
                }

                ExcelApp.ScreenUpdating = true;
                ExcelApp.Visible = true;
            }
            finally 
            {
                // Only COM objects are released; a managed automation server (the Excel stand-in) is not one.
                if (TableRange != null && System.Runtime.InteropServices.Marshal.IsComObject(TableRange)) 
                {
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(TableRange);
                    TableRange = null;
                }

                if (HeaderRange != null && System.Runtime.InteropServices.Marshal.IsComObject(HeaderRange)) 
                {
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(HeaderRange);
                    HeaderRange = null;
                }

                if (ExcelWorkSheet != null && System.Runtime.InteropServices.Marshal.IsComObject(ExcelWorkSheet))
                {
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelWorkSheet);
                    ExcelWorkSheet = null;
                }

                if (ExcelWorkBook != null && System.Runtime.InteropServices.Marshal.IsComObject(ExcelWorkBook))
                {
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelWorkBook);
                    ExcelWorkBook = null;
                }

                if (ExcelApp != null && System.Runtime.InteropServices.Marshal.IsComObject(ExcelApp))
                {
                    System.Runtime.InteropServices.Marshal.ReleaseComObject(ExcelApp);
                    ExcelApp = null;
                }

                // Forces collection after the releases so that any remaining runtime wrappers for
                // Excel objects are finalized.
                GC.Collect();
            }

        }
    }


}
