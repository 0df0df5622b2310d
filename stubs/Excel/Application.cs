// Stand-in for Microsoft Excel's automation server (ProgId "Excel.Application"), which this machine
// lacks (see README). It keeps the workbooks the caller builds in memory and, when the caller makes
// Excel visible, writes each workbook to an .xlsx file through ClosedXML instead of showing it.
// Only the members TrafficAnalyser's ExportManager calls exist, under Excel's own names (late
// binding).
using System;
using System.Collections.Generic;
using System.IO;
using System.Runtime.InteropServices;

namespace Excel
{
    [ComVisible(true)]
    [ProgId("Excel.Application")]
    public class Application
    {
        /// <summary>
        /// Environment variable naming the folder the workbooks are written to; the temp folder's
        /// ExcelStandIn subfolder when unset.
        /// </summary>
        public const string OutputFolderVariable = "EXCEL_STANDIN_FOLDER";

        public Application()
        {
            Workbooks = new Workbooks();
        }

        public bool ScreenUpdating { get; set; }

        public Workbooks Workbooks { get; private set; }

        /// <summary>
        /// Making the application visible "shows" its workbooks: each one not yet written is saved.
        /// </summary>
        public bool Visible
        {
            get { return m_Visible; }
            set
            {
                m_Visible = value;
                if (value)
                {
                    foreach (Workbook workbook in Workbooks.Items)
                    {
                        if (workbook.FullName == null)
                            workbook.SaveAs(NewFileName());
                    }
                }
            }
        }

        private bool m_Visible;

        private static string NewFileName()
        {
            string folder = Environment.GetEnvironmentVariable(OutputFolderVariable);
            if (string.IsNullOrEmpty(folder))
                folder = Path.Combine(Path.GetTempPath(), "ExcelStandIn");
            Directory.CreateDirectory(folder);
            return Path.Combine(folder, string.Format("Book_{0:yyyyMMdd_HHmmss_fff}_{1}.xlsx", DateTime.Now, Guid.NewGuid().ToString("N").Substring(0, 6)));
        }
    }

    public class Workbooks
    {
        internal readonly List<Workbook> Items = new List<Workbook>();

        public int Count
        {
            get { return Items.Count; }
        }

        /// <summary>
        /// A new workbook with one empty sheet, "Sheet1".
        /// </summary>
        public Workbook Add()
        {
            var workbook = new Workbook();
            Items.Add(workbook);
            return workbook;
        }
    }
}
