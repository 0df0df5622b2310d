/*
 * Turns a sequence of IAlarm records into AlarmEntry rows for a WPF data grid, and writes those
 * rows to a file or a printer. PopulateGridView chooses between two layouts. One layout has one
 * row per alarm with set time, clear time and duration. The other is a timeline with separate set
 * and clear rows sorted by time. It then sets which columns are visible. Save and PrintPage read
 * that visibility back to decide which fields to emit, so both depend on ColumnIndex matching the
 * grid's column order. Print creates its dialog, pen and fonts on first use and resets the paging
 * state that PrintPage carries across pages. Failures in Save, the selection handlers and
 * SelectedItems are reported through OnError. The four converters pick text colours from an
 * entry's set and clear years.
 */
using System;
using System.Collections;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Printing;
using System.IO;
using System.Resources;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Data;
using VALREVEX.Service.Data;
using Forms = System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Displays historical alarms grid.  Columns show Set Time, Clear Time, Duration, Description (of set) and Priority.
    /// Selecting grid entries raises the OnSelectedItemCountChanged event with the number of selected items.
    /// Exceptions raised by the control cause OnError events.
    /// Call SelectAll to select all contents of the grid.
    /// Save provides basic HTML or text output; Print prints the grid.
    /// </summary>
    public partial class AlarmsGrid : System.Windows.Controls.UserControl
    {
        //-----------------------------------------------------------------------------------
        // Events
        //-----------------------------------------------------------------------------------
        private enum ColumnIndex
        {
            /// <summary>
            /// Values are cast to int and used as indexes into myDataGrid.Columns, so their order
            /// must match the grid's column order; Save and PrintPage also emit fields in this
            /// order.
            /// </summary>
            Timeline,
            SetTime,
            ClearTime,
            Sets,
            Duration,
            Path,
            Unit,
            Description,
            Priority,
            Value,
        }

        /// <summary>
        /// Raised with the number of selected rows, only when that number is at least one.
        /// </summary>
        public delegate void SelectedItemsEventHandler(int Count);
        public event SelectedItemsEventHandler OnSelectedItemCountChanged;

        /// <summary>
        /// Receives exceptions caught by Save, SelectedItems and the selection handler instead of
        /// letting them propagate to the caller.
        /// </summary>
        public delegate void ErrorHandler(Exception ex);
        public event ErrorHandler OnError;

        //-----------------------------------------------------------------------------------
        // Fields
        //-----------------------------------------------------------------------------------
        private Forms.SaveFileDialog m_SaveFileDialog = null;
        /// <summary>
        /// Created on the first Print call; its Document carries the PrintPage handler and the
        /// landscape setting for every later job.
        /// </summary>
        private Forms.PrintDialog m_PrintDialog = null;
        private Pen m_PrintPen = null;
        private StringFormat m_PrintSf = null;
        private Font m_HeaderFont = null;

        /// <summary>
        /// Index of the next grid item to print; it persists between PrintPage calls so each page
        /// continues where the previous one stopped, and Print resets it to zero.
        /// </summary>
        private int m_GridItemCurrIndex = 0;
        /// <summary>
        /// Incremented at the start of each PrintPage call and shown in the page header, so the
        /// first page is numbered 1.
        /// </summary>
        private int m_PrintPageCounter = 0;
        private string m_PrintHeader = null;
        /// <summary>
        /// Captured once per print job, so every page of one job shows the same time.
        /// </summary>
        private DateTime m_PrintTime;
        private ResourceManager LocRM;

        public AlarmsGrid()
        {
            InitializeComponent();
            // Column headers come from the "VALREVEX.AlarmsHistStrings" resources in this
            // assembly; the Timeline, Sets and Value columns are not assigned here and keep
            // whatever headers the grid already has.
            LocRM = new ResourceManager("VALREVEX.AlarmsHistStrings", typeof(AlarmsGrid).Assembly);

            // Apply header values from language resource file
            myDataGrid.Columns[(int)ColumnIndex.SetTime].Header = LocRM.GetString("SetTime");
            myDataGrid.Columns[(int)ColumnIndex.ClearTime].Header = LocRM.GetString("ClearTime");
            myDataGrid.Columns[(int)ColumnIndex.Duration].Header = LocRM.GetString("Duration");
            myDataGrid.Columns[(int)ColumnIndex.Path].Header = LocRM.GetString("Path");
            myDataGrid.Columns[(int)ColumnIndex.Unit].Header = LocRM.GetString("Unit");
            myDataGrid.Columns[(int)ColumnIndex.Description].Header = LocRM.GetString("Description");
            myDataGrid.Columns[(int)ColumnIndex.Priority].Header = LocRM.GetString("Priority");
        }

        /// <summary>
        /// Releases the objects that Save and Print create lazily; the null checks cover the case
        /// where neither was ever called, and nulling the fields makes a second call do nothing.
        /// </summary>
        public void Dispose()
        {
            if (m_SaveFileDialog != null) { m_SaveFileDialog.Dispose(); m_SaveFileDialog = null; }
            // The print document is disposed along with its dialog because Print created it for
            // that dialog.
            if (m_PrintDialog != null) { m_PrintDialog.Document.Dispose(); m_PrintDialog.Dispose(); m_PrintDialog = null; }
            if (m_PrintPen != null) { m_PrintPen.Dispose(); m_PrintPen = null; }
            if (m_PrintSf != null) { m_PrintSf.Dispose(); m_PrintSf = null; }
            if (m_HeaderFont != null) { m_HeaderFont.Dispose(); m_HeaderFont = null; }
        }

        //-----------------------------------------------------------------------------------
        // Public Function
        //-----------------------------------------------------------------------------------
        /// <summary>
        /// NOTE: After calling this method, individual columns of the grid can be made visible
        /// by setting the respective myDataGrid.Columns[i].Visibility property.
        /// </summary>
        public void PopulateGridView(IEnumerable<IAlarm> Alarms, bool ShowTimeline, 
            bool ShowClearTime,
            bool ShowSets,
            bool ShowDuration,
            bool ClearOnly,
            bool SetOnly
            )
        {
            // A new list is built on every call and becomes the ItemsSource, replacing the
            // previous rows rather than appending to them.
            List<AlarmEntry> entries = new List<AlarmEntry>();

            // With null Alarms nothing changes: the grid keeps its previous rows and column
            // visibility.
            if (Alarms != null)
            {
                // PairIndex value shared by the set row and the clear row of one alarm in timeline
                // mode, so the two rows can still be matched after sorting.
                ulong idx = 0;

                foreach (IAlarm Alarm in Alarms)
                {
                    if (Alarm != null)
                    {
                        // ClearOnly drops alarms that are still set and SetOnly drops cleared
                        // ones; if both are true, every alarm is skipped and the grid ends up
                        // empty.
                        if (ClearOnly && Alarm.IsSet)
                            continue;
                        if (SetOnly && !Alarm.IsSet)
                            continue;

                        // Both times are converted to local time before the duration is taken,
                        // e.g. set 10:00:00 and cleared 10:05:30 gives a Duration of 00:05:30.
                        DateTime SetAt = Alarm.SetAt.ToLocalTime();
                        DateTime ClAt = Alarm.ClearedAt.ToLocalTime();
                        TimeSpan ts = ClAt - SetAt;
                        AlarmEntry alarmEntry = null;

                        // In timeline mode the set row leaves ClearTime unassigned and the clear
                        // row leaves SetTime unassigned; Save, PrintPage and the colour converters
                        // treat any time before year 1900 as blank.
                        if (ShowTimeline)
                        {
                            // Set and Clear times are stored in separate entries, sorted by time
                            // which effectively puts them each in a separate column, except where a single
                            // entry has a blank time for one or other.

                            alarmEntry = new AlarmEntry
                            {
                                AlarmLogID = Alarm.AlarmLogID,
                                PairIndex = idx,
                                ID = Alarm.ID,
                                Timeline = SetAt,
                                SetTime = SetAt,
                                Path = Alarm.Address,
                                Unit = Alarm.UnitType,
                                Description = Alarm.Description,
                                Priority = Alarm.Priority,
                                Value = Alarm.Value,
                                UnitPhysicalName = Alarm.UnitPhysicalName,
                            };
                            
                            entries.Add(alarmEntry);

                            // An alarm that is still set yields only its set row.
                            if (!Alarm.IsSet)
                            {
                                alarmEntry = new AlarmEntry
                                {
                                    AlarmLogID = Alarm.AlarmLogID,
                                    PairIndex = idx,
                                    ID = Alarm.ID,
                                    Timeline = ClAt,
                                    ClearTime = ClAt,
                                    Path = Alarm.Address,
                                    Unit = Alarm.UnitType,
                                    Description = Alarm.Description,
                                    Priority = Alarm.Priority,
                                    Value = Alarm.Value,
                                    UnitPhysicalName = Alarm.UnitPhysicalName,
                                };
                                entries.Add(alarmEntry);
                            }
                            // Incremented once per alarm, after both of its rows are added, so
                            // they share the same PairIndex.
                            ++idx;
                        }
                        else  // Set and Clear times are in separate columns
                        {
                            // Single-row layout: Timeline is not assigned here, and its column is
                            // hidden below.
                            alarmEntry = new AlarmEntry
                            {
                                AlarmLogID = Alarm.AlarmLogID,
                                PairIndex = idx,
                                ID = Alarm.ID,
                                SetTime = SetAt,
                                ClearTime = ClAt,
                                Duration = ts,
                                Path = Alarm.Address,
                                Unit = Alarm.UnitType,
                                Description = Alarm.Description,
                                Priority = Alarm.Priority,
                                Value = Alarm.Value,
                                UnitPhysicalName = Alarm.UnitPhysicalName,
                            };

                            uint RepeatCount = Alarm.RepeatCount;
                            // Sets text is filled only for alarms repeated more than once while
                            // the Sets column is requested, e.g. RepeatCount 3 gives "set of 3";
                            // otherwise Sets is not assigned.
                            if (ShowSets && RepeatCount > 1)
                            {
                                alarmEntry.Sets = string.Format("set of {0}", RepeatCount);
                            }

                            entries.Add(alarmEntry);
                            ++idx;
                        }
                    }
                }

                // Timeline rows carry no duration or repeat count, so the Duration and Sets flags
                // are ignored and ClearTime is forced visible. List.Sort is not stable, so rows
                // with equal times may change order.
                if (ShowTimeline)
                {
                    myDataGrid.Columns[(int)ColumnIndex.Duration].Visibility = Visibility.Hidden;
                    myDataGrid.Columns[(int)ColumnIndex.ClearTime].Visibility = Visibility.Visible;
                    myDataGrid.Columns[(int)ColumnIndex.Sets].Visibility = Visibility.Hidden;
                    myDataGrid.Columns[(int)ColumnIndex.Timeline].Visibility = Visibility.Visible;
                    entries.Sort(delegate(AlarmEntry h1, AlarmEntry h2) { return (h1.Timeline.CompareTo(h2.Timeline)); });
                }
                else
                {
                    // Hidden columns are excluded from Save and PrintPage, because both test for
                    // Visibility.Visible.
                    myDataGrid.Columns[(int)ColumnIndex.Duration].Visibility = ShowDuration ? Visibility.Visible : Visibility.Hidden;
                    myDataGrid.Columns[(int)ColumnIndex.ClearTime].Visibility = ShowClearTime ? Visibility.Visible : Visibility.Hidden;
                    myDataGrid.Columns[(int)ColumnIndex.Sets].Visibility = ShowSets ? Visibility.Visible : Visibility.Hidden;
                    myDataGrid.Columns[(int)ColumnIndex.Timeline].Visibility = Visibility.Hidden;
                }

                myDataGrid.ItemsSource = entries;
            }
        }

        //-----------------------------------------------------------------------------------
        // Public Properties and Function
        //-----------------------------------------------------------------------------------
        public bool CanPrint
        {
            // True only when the grid has at least one row; CanSave applies the same test.
            get { return myDataGrid.Items.Count > 0; }
        }

        public bool CanSave
        {
            get { return myDataGrid.Items.Count > 0; }
        }

        /// <summary>
        /// FName is the suggested file name and serves as the HTML title when Header is null; any
        /// exception is passed to OnError rather than thrown.
        /// </summary>
        public void Save(string FName, string Header)
        {
            try
            {
                if (myDataGrid.Items.Count == 0)
                    return;

                // Created once and reused, so later calls keep the dialog's settings, including
                // the filter index chosen last time.
                if (m_SaveFileDialog == null)
                {
                    m_SaveFileDialog = new Forms.SaveFileDialog();
                    m_SaveFileDialog.DefaultExt = "htm";
                    m_SaveFileDialog.Filter = "HTML (*.htm)|*.htm|Excel Workbook (*.xls)|*.xls|Text (*.txt)|*.txt";
                }

                m_SaveFileDialog.FileName = FName;
                if (m_SaveFileDialog.ShowDialog() == Forms.DialogResult.OK && m_SaveFileDialog.FileName.Length > 0)
                {
                    // FilterIndex is 1-based, so only the HTML filter writes markup; the .xls and
                    // .txt choices both get tab-separated plain text.
                    bool WriteHtml = m_SaveFileDialog.FilterIndex == 1;
                    // File.CreateText overwrites an existing file of the same name.
                    TextWriter tw = File.CreateText(m_SaveFileDialog.FileName);

                    if (WriteHtml)
                    {
                        tw.Write("<HTML><HEAD><TITLE>");
                        if (Header != null)
                            tw.Write(Header);
                        else
                            tw.Write(FName);
                        tw.Write(", saved " + DateTime.Now.ToString("G"));
                        tw.Write("</TITLE></HEAD><BODY bgcolor=white text=black><BASEFONT face=Tahoma>");
                        tw.Write("<TABLE border=1 cellspacing=0 cellpadding=3><TR>");
                    }

                    // Header row: each visible column header is followed by a tab; in HTML each is
                    // also preceded by a bold, centred cell tag.
                    foreach (DataGridColumn c in myDataGrid.Columns)
                    {
                        if (c.Visibility == Visibility.Visible)
                        {
                            if (WriteHtml)
                                tw.Write("<TD align=center><B>");
                            tw.Write("{0}\t", c.Header);
                        }
                    }
                    tw.WriteLine();

                    // Visibility is read back from the grid, so the file follows whatever
                    // PopulateGridView or the caller last set.
                    bool ShowTimeline = myDataGrid.Columns[(int)ColumnIndex.Timeline].Visibility == Visibility.Visible;
                    bool ShowSets = myDataGrid.Columns[(int)ColumnIndex.Sets].Visibility == Visibility.Visible;
                    bool ShowDuration = myDataGrid.Columns[(int)ColumnIndex.Duration].Visibility == Visibility.Visible;

                    // Each item is cast to AlarmEntry, which holds because PopulateGridView
                    // supplies a List<AlarmEntry> as ItemsSource.
                    foreach (AlarmEntry ae in myDataGrid.Items)
                    {
                        if (WriteHtml)
                            tw.Write("</TR><TR>");

                        if (ShowTimeline)
                            StoreItem(ref tw, ae.Timeline.ToString(), WriteHtml);

                        // Fields are written in ColumnIndex order so that cells line up under the
                        // header row; SetTime and the last five fields are written whatever their
                        // column's visibility.
                        StoreItem(ref tw, ae.SetTime.Year < 1900 ? "" : ae.SetTime.ToString(), WriteHtml);
                        if (myDataGrid.Columns[(int)ColumnIndex.ClearTime].Visibility == Visibility.Visible)
                            StoreItem(ref tw, ae.ClearTime.Year < 1900 ? "" : ae.ClearTime.ToString(), WriteHtml);

                        if (ShowSets)
                            StoreItem(ref tw, ae.Sets, WriteHtml);

                        if (ShowDuration)
                            StoreItem(ref tw, ae.DurationAsString, WriteHtml);

                        StoreItem(ref tw, ae.Path, WriteHtml);
                        StoreItem(ref tw, ae.Unit, WriteHtml);
                        StoreItem(ref tw, ae.Description, WriteHtml);
                        StoreItem(ref tw, ae.Priority.ToString(), WriteHtml);
                        StoreItem(ref tw, ae.Value, WriteHtml);

                        tw.WriteLine();
                    }

                    if (WriteHtml)
                        tw.Write("</TABLE></BODY></HTML>");

                    tw.Close();
                }
            }
            catch (Exception ex)
            {
                if (OnError != null)
                    OnError(ex);
            }
        }

        /// <summary>
        /// The print job runs synchronously: Document.Print raises PrintPage once per page until a
        /// page leaves HasMorePages false. Any exception is discarded without raising OnError.
        /// </summary>
        public void Print(string Header)
        {
            try
            {
                if (myDataGrid.Items.Count == 0)
                    return;

                // First call only: the handler is attached, pages are set to landscape, and the
                // pen and header font are created for reuse by every later job.
                if (m_PrintDialog == null)
                {
                    m_PrintDialog = new Forms.PrintDialog();
                    m_PrintDialog.Document = new System.Drawing.Printing.PrintDocument();
                    m_PrintDialog.Document.PrintPage += new PrintPageEventHandler(PrintPage);
                    m_PrintDialog.Document.DefaultPageSettings.Landscape = true;
                    m_PrintPen = new Pen(System.Drawing.Color.Black, 0.5f);
                    m_PrintSf = new StringFormat();
                    m_HeaderFont = new Font("Tahoma", 9);
                }

                if (m_PrintDialog.ShowDialog() == Forms.DialogResult.OK)
                {
                    // Paging state is reset only when the user confirms the dialog, so each job
                    // starts at the first row on page 1.
                    m_PrintPageCounter = 0;
                    m_GridItemCurrIndex = 0;
                    m_PrintHeader = Header;
                    m_PrintTime = DateTime.Now;
                    m_PrintDialog.Document.Print();
                }
            }
            catch { }
        }

        public int ItemsCount
        {
            get { return myDataGrid.Items.Count; }
        }

        /// <summary>
        /// Returns null when nothing is selected; otherwise it returns the grid's own
        /// selected-items list rather than a copy taken at call time.
        /// </summary>
        public IList SelectedItems
        {
            get 
            {
                IList items = null;
                try
                {
                    if (myDataGrid.SelectedIndex > -1)
                    {
                        items = myDataGrid.SelectedItems;
                    }
                }
                catch (Exception ex)
                {
                    if (OnError != null)
                        OnError(ex);
                }
                return items;
            }
        }   

        public void SelectAll()
        {
            myDataGrid.SelectAll();
        }

        /// <summary>
        /// Gets physical name of single selected unit
        /// </summary>
        public string SelectedAlarmEntryPhysicalName
        {
            get
            {
                // When several rows are selected, SelectedItem gives one of them; the result is
                // null when nothing is selected.
                if (myDataGrid.SelectedIndex > -1)
                {
                    AlarmEntry ae = (AlarmEntry)myDataGrid.SelectedItem;
                    if (ae != null)
                        return ae.UnitPhysicalName;
                }
                return null;
            }
        }

        //-----------------------------------------------------------------------------------
        // Event Handlers
        //-----------------------------------------------------------------------------------
        private void StoreItem(ref TextWriter sw, string value, bool ToHtml)
        {
            // Every value is followed by a tab. In HTML it is preceded by a cell tag, and empty
            // values get a non-breaking space so the cell still has content.
            if (ToHtml)
            {
                sw.Write("<TD align=left valign=top>");
                if (string.IsNullOrEmpty(value))
                    sw.Write("&nbsp;");
            }
            // A null value is formatted as an empty string by the composite format.
            sw.Write("{0}\t", value);
        }

        /// <summary>
        /// Draws one page: a header, then a grey band with the column titles, then rows starting at
        /// m_GridItemCurrIndex until the bottom margin is reached, then the table borders.
        /// Exceptions are swallowed; the fonts created for the page are disposed in finally.
        /// </summary>
        private void PrintPage(object sender, PrintPageEventArgs ev)
        {
            Font ColHeadFont = null;
            Font ru = null;
            try
            {
                try
                {
                    //ge area to print
                    float pageLeftMargin = ev.MarginBounds.Left;
                    float pageRightMargin = ev.MarginBounds.Right;
                    float yPt = ev.MarginBounds.Top;
                    // False by default, so the job ends unless the row loop stops at the margin
                    // with rows still left.
                    ev.HasMorePages = false;
                    ++m_PrintPageCounter;

                    //draw page header
                    m_PrintSf.Alignment = StringAlignment.Near;
                    // The fixed prefix and the caller's header go at the left; the print time and
                    // page number are right-aligned on the same line.
                    ev.Graphics.DrawString("VistaNET: " + m_PrintHeader, m_HeaderFont, Brushes.Black, pageLeftMargin, yPt, m_PrintSf);

                    RectangleF hdrRect = new RectangleF(pageLeftMargin, yPt,
                        pageRightMargin - pageLeftMargin, m_HeaderFont.GetHeight(ev.Graphics));
                    m_PrintSf.Alignment = StringAlignment.Far;
                    ev.Graphics.DrawString(m_PrintTime.ToString("G") + "    Page " + m_PrintPageCounter.ToString(),
                        m_HeaderFont, Brushes.Black, hdrRect, m_PrintSf);

                    // A rule is drawn under the header, then a gap of one header height is left
                    // before the grid.
                    yPt = hdrRect.Bottom;
                    ev.Graphics.DrawLine(m_PrintPen, pageLeftMargin, yPt, pageRightMargin, yPt);
                    yPt += hdrRect.Height;

                    float GridTop = yPt;

                    //get width of column
                    float gridWidth = 0;
                    // Visible column widths are summed in device-independent units and scaled to
                    // fill the margins, e.g. a total of 900 across 1000 units of margin width
                    // gives colWidthScale of about 1.11.
                    float gridTotalWidth = gridWidth;
                    int gridColumnsCount = 0;
                    foreach (DataGridColumn c in myDataGrid.Columns)
                    {
                        if (c.Visibility == Visibility.Visible)
                        {
                            gridTotalWidth += (float)c.Width.DisplayValue;
                            gridColumnsCount++;
                        }
                    }
                    float colWidthScale = (pageRightMargin - pageLeftMargin) / gridTotalWidth;

                    //set width of column
                    RectangleF[] colWinRect = new RectangleF[gridColumnsCount];
                    int i = 0;
                    foreach (DataGridColumn dgc in myDataGrid.Columns)
                    {
                        if (dgc.Visibility == Visibility.Visible)
                        {
                            // Columns are laid left to right, each starting at the right edge of
                            // the previous one.
                            colWinRect[i].X = (i == 0) ? pageLeftMargin : colWinRect[i - 1].Right;
                            colWinRect[i].Width = (float)(dgc.Width.DisplayValue * colWidthScale);
                            i++;
                        }
                    }

                    //set font of title
                    float ColHeadEmSize = (float)(myDataGrid.FontSize * (colWidthScale - 0.06));
                    // The font size follows the scale and is clamped to 6–10, e.g. FontSize 12
                    // with scale 0.8 gives 12 × 0.74 = 8.88. Titles use 0.9 of that (about 8.0)
                    // and rows use the full size.
                    if (ColHeadEmSize > 10) ColHeadEmSize = 10;
                    else if (ColHeadEmSize < 6) ColHeadEmSize = 6;
                    ColHeadFont = new Font("Tahoma", (float)(ColHeadEmSize * 0.9));
                    ru = new Font("Tahoma", ColHeadEmSize);
                    float lineHei = ru.GetHeight(ev.Graphics);

                    //draw dataGrid title
                    m_PrintSf.Alignment = StringAlignment.Center;
                    i = 0;
                    foreach (DataGridColumn dgc in myDataGrid.Columns)
                    {
                        if (dgc.Visibility == Visibility.Visible)
                        {
                            // All cells share the height lineHei, so colWinRect[0].Bottom always
                            // marks the bottom of the row just drawn.
                            colWinRect[i].Y = yPt;
                            colWinRect[i].Height = lineHei;
                            ev.Graphics.FillRectangle(Brushes.Gainsboro, colWinRect[i]);
                            ev.Graphics.DrawString(dgc.Header.ToString(), ColHeadFont, Brushes.Black, colWinRect[i], m_PrintSf);
                            i++;
                        }
                    }

                    //store item in dataGrid
                    bool ShowTimeline = myDataGrid.Columns[(int)ColumnIndex.Timeline].Visibility == Visibility.Visible;
                    bool ShowSets = myDataGrid.Columns[(int)ColumnIndex.Sets].Visibility == Visibility.Visible;
                    bool ShowDuration = myDataGrid.Columns[(int)ColumnIndex.Duration].Visibility == Visibility.Visible;
                    m_PrintSf.Alignment = StringAlignment.Near;
                    // The margin test runs before each row is drawn, so the last row on a page may
                    // start just above the bottom margin and extend past it.
                    while (m_GridItemCurrIndex < myDataGrid.Items.Count)
                    {
                        if (yPt >= ev.MarginBounds.Bottom)
                        {
                            ev.HasMorePages = true;
                            break;
                        }

                        AlarmEntry ae = (AlarmEntry)myDataGrid.Items[m_GridItemCurrIndex];

                        // yPt moves to the bottom of the previous row; on the first pass that is
                        // the bottom of the title band. A separator line is then drawn above the
                        // new row.
                        yPt = colWinRect[0].Bottom;
                        ev.Graphics.DrawLine(m_PrintPen, pageLeftMargin, yPt, pageRightMargin, yPt);

                        // i counts visible columns in ColumnIndex order; the tests below must
                        // mirror the visibility flags, or text is drawn into the wrong column
                        // rectangle.
                        i = 0;
                        if (ShowTimeline)
                        {
                            colWinRect[i].Y = yPt;
                            ev.Graphics.DrawString(ae.Timeline.ToString(), ru, Brushes.Black, colWinRect[i], m_PrintSf);
                            i++;
                        }
                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.SetTime.Year < 1900 ? "" : ae.SetTime.ToString(), ru, Brushes.Black, colWinRect[i], m_PrintSf);
                        i++;

                        if (myDataGrid.Columns[(int)ColumnIndex.ClearTime].Visibility == Visibility.Visible)
                        {
                            colWinRect[i].Y = yPt;
                            ev.Graphics.DrawString(ae.ClearTime.Year < 1900 ? "" : ae.ClearTime.ToString(), ru, Brushes.Black, colWinRect[i], m_PrintSf);
                            i++;
                        }

                        if (ShowSets)
                        {
                            colWinRect[i].Y = yPt;
                            ev.Graphics.DrawString(ae.Sets, ru, Brushes.Black, colWinRect[i], m_PrintSf);
                            i++;
                        }

                        if (ShowDuration)
                        {
                            colWinRect[i].Y = yPt;
                            ev.Graphics.DrawString(ae.DurationAsString, ru, Brushes.Black, colWinRect[i], m_PrintSf);
                            i++;
                        }

                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.Path, ru, Brushes.Black, colWinRect[i], m_PrintSf);
                        i++;

                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.Unit, ru, Brushes.Black, colWinRect[i], m_PrintSf);
                        i++;

                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.Description, ru, Brushes.Black, colWinRect[i], m_PrintSf);
                        i++;

                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.Priority.ToString(), ru, Brushes.Black, colWinRect[i], m_PrintSf);
                        i++;

                        colWinRect[i].Y = yPt;
                        ev.Graphics.DrawString(ae.Value, ru, Brushes.Black, colWinRect[i], m_PrintSf);

                        // Advanced only after a row is drawn, so the next page resumes with the
                        // following row.
                        m_GridItemCurrIndex++;
                    }

                    //draw table
                    ev.Graphics.DrawRectangle(m_PrintPen, pageLeftMargin, GridTop, pageRightMargin - pageLeftMargin,
                        colWinRect[0].Bottom - GridTop);
                    // The outer border spans from the grid top to the last drawn row. Vertical
                    // separators go at the right edge of every column but the last, whose edge the
                    // border already draws.
                    for (int colIdx = 0; colIdx <= colWinRect.Length - 2; colIdx++)
                        ev.Graphics.DrawLine(m_PrintPen, colWinRect[colIdx].Right, GridTop, colWinRect[colIdx].Right, colWinRect[colIdx].Bottom);
                }
                catch { }
            }
            finally
            {
                // Both fonts are rebuilt on every page because their size depends on the current
                // column scale.
                if (ColHeadFont != null)
                    ColHeadFont.Dispose();
                if (ru != null)
                    ru.Dispose();
            }
        }

        /// <summary>
        /// Leading zero units are left out, but once a larger unit appears every smaller one is
        /// shown with two digits. For example, 1 d 2 h 3 m 4 s gives "1d.02h:03m:04s", 5 m 7 s
        /// gives "05m:07s", and 45 s gives ":45s".
        /// </summary>
        private static string TimespanAsString(TimeSpan ts)
        {
            int d = ts.Days;

            string s = d > 0 ? d.ToString() + "d." : "";

            int hr = ts.Hours;
            if (hr > 0 || s != "")
                s += hr.ToString("D2") + "h:";

            int m = ts.Minutes;
            if (m > 0 || s != "")
                s += m.ToString("D2") + "m";

            s += ":" + ts.Seconds.ToString("D2") + "s";

            return s;
        }

        //-----------------------------------------------------------------------------------
        // Events Handlers
        //-----------------------------------------------------------------------------------
        private void myDataGrid_SelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // Nothing is raised when the selection is cleared; listeners hear only counts of one
            // or more.
            try
            {
                if (myDataGrid.SelectedIndex > -1)
                {
                    IList items = myDataGrid.SelectedItems;
                    if (items != null && items.Count > 0 && OnSelectedItemCountChanged != null)
                    {
                        OnSelectedItemCountChanged(items.Count);
                    }
                }
            }
            catch (Exception ex)
            {
                if (OnError != null)
                    OnError(ex);
            }
        }

        private void myDataGrid_Sorting(object sender, DataGridSortingEventArgs e)
        {
        }
    }

    /// <summary>
    /// Receives the whole AlarmEntry as the bound value and returns a colour name: "White" when
    /// ClearTime is before 1900, i.e. a blank placeholder, and "Black" otherwise.
    /// </summary>
    public class MyClearTimeColorConverter : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            if (value != null)
            {
                // The cast throws InvalidCastException if the bound value is not an AlarmEntry.
                AlarmEntry ae = (AlarmEntry)value;
                if (ae.ClearTime.Year < 1900) return "White";
            }
            return "Black";
        }
        /// <summary>
        /// One-way only: converting a colour back to an entry is not supported.
        /// </summary>
        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }

    /// <summary>
    /// Same rule as MyClearTimeColorConverter, applied to SetTime.
    /// </summary>
    public class MySetTimeColorConverter : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            if (value != null)
            {
                AlarmEntry ae = (AlarmEntry)value;
                if (ae.SetTime.Year < 1900) return "White";
            }
            return "Black";
        }
        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }

    /// <summary>
    /// For selected rows: "Blue" when SetTime is a pre-1900 placeholder, "White" otherwise.
    /// </summary>
    public class MySetTimeSelectedColorConverter : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            if (value != null)
            {
                AlarmEntry ae = (AlarmEntry)value;
                if (ae.SetTime.Year < 1900) return "Blue";
            }
            return "White";
        }
        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }

    /// <summary>
    /// For selected rows: "Blue" when ClearTime is a pre-1900 placeholder, "White" otherwise.
    /// </summary>
    public class MyClearTimeSelectedColorConverter : IValueConverter
    {
        public object Convert(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            if (value != null)
            {
                AlarmEntry ae = (AlarmEntry)value;
                if (ae.ClearTime.Year < 1900) return "Blue";
            }
            return "White";
        }
        public object ConvertBack(object value, Type targetType, object parameter, System.Globalization.CultureInfo culture)
        {
            throw new NotSupportedException();
        }
    }
}
