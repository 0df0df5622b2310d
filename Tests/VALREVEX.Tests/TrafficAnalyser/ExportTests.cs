using System;
using System.IO;
using System.Linq;
using ClosedXML.Excel;
using Xunit;

namespace VALREVEX.Tests.Analyser
{
    public class ExportTests
    {
        /// <summary>
        /// ExportManager.ExportItemsToExcel cannot load under Mono (ExportItem holds a WPF DataGrid),
        /// so this makes its late-bound calls in its order: CreateObject("Excel.Application"), one
        /// workbook trimmed to one sheet, per report a new sheet filled as text, bordered, fitted,
        /// with a bold coloured header, then Visible, which makes the stand-in write the file.
        /// </summary>
        [Fact]
        public void ExcelApplication_ByProgId_WritesTheExportedReportsToAWorkbookFile()
        {
            string folder = Path.Combine(Path.GetTempPath(), "ta-export-" + Guid.NewGuid().ToString("N"));
            Environment.SetEnvironmentVariable("EXCEL_STANDIN_FOLDER", folder);
            try
            {
                var reports = new[]
                {
                    new object[,] { { "Node", "Rcv Level" }, { "Alpha", -12.5 }, { "Beta", "-9" } },
                    new object[,] { { "Ring", "Free" }, { "1", 25 } }
                };

                dynamic excelApp = Microsoft.VisualBasic.Interaction.CreateObject("Excel.Application", string.Empty);
                excelApp.ScreenUpdating = false;
                dynamic workBook = excelApp.Workbooks.Add();
                while (workBook.Sheets.Count > 1)
                {
                    workBook.Sheets[1].Delete();
                    workBook.Sheets[1].Activate();
                }
                foreach (object[,] data in reports)
                {
                    dynamic sheet = workBook.Sheets.Add();
                    int rows = data.GetLength(0), columns = data.GetLength(1);
                    dynamic range = sheet.Range[sheet.Cells[1, 1], sheet.Cells[rows, columns]];
                    range.NumberFormat = "@";
                    range.Value2 = data;
                    for (int i = 1; i <= 4; i++)
                        range.Borders[i].LineStyle = 1;
                    range.EntireColumn.AutoFit();
                    dynamic header = sheet.Range[sheet.Cells[1, 1], sheet.Cells[1, columns]];
                    header.Font.Bold = true;
                    header.Interior.Color = 189 * 65536 + 129 * 256 + 78;
                }
                excelApp.ScreenUpdating = true;
                excelApp.Visible = true;

                string file = Assert.Single(Directory.GetFiles(folder, "*.xlsx"));
                using (var workbook = new XLWorkbook(file))
                {
                    // Sheets.Add puts each new sheet in front of the active one: the first report is
                    // last; the initial empty sheet stays at the end.
                    Assert.Equal(3, workbook.Worksheets.Count);
                    var sheet = workbook.Worksheets.Worksheet(2);
                    Assert.Equal(new[] { "Node", "Rcv Level", "Alpha", "-12.5", "Beta", "-9" },
                                 new[] { sheet.Cell(1, 1), sheet.Cell(1, 2), sheet.Cell(2, 1), sheet.Cell(2, 2), sheet.Cell(3, 1), sheet.Cell(3, 2) }.Select(c => c.GetString()).ToArray());
                    Assert.True(sheet.Cell(1, 2).Style.Font.Bold);
                    Assert.False(sheet.Cell(2, 2).Style.Font.Bold);
                    Assert.Equal(XLColor.FromArgb(78, 129, 189), sheet.Cell(1, 1).Style.Fill.BackgroundColor);
                    Assert.Equal(XLBorderStyleValues.Thin, sheet.Cell(3, 2).Style.Border.BottomBorder);
                    Assert.Equal(new[] { "Ring", "Free", "1", "25" },
                                 new[] { "A1", "B1", "A2", "B2" }.Select(a => workbook.Worksheets.Worksheet(1).Cell(a).GetString()).ToArray());
                }
            }
            finally
            {
                Environment.SetEnvironmentVariable("EXCEL_STANDIN_FOLDER", null);
            }
        }
    }
}
