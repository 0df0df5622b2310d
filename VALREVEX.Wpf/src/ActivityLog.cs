namespace VALREVEX
{
  using System;
  using System.ComponentModel;
  using System.Drawing;
  using System.Drawing.Printing;
  using System.IO;
  using System.Windows;
  using System.Windows.Controls;
  using System.Collections.Generic;
  using System.Linq;
  using System.Text.RegularExpressions;
  using System.Windows.Forms;
  using VALREVEX.Service;
  using VALREVEX.Service.Enums;
  using System.Resources;
  using VALREVEX.Service.Data;

  public partial class ActivityLog : System.Windows.Controls.UserControl
  {
    /// <summary>
    /// Enum to refer to columns in DataGrid by number
    /// </summary>
    enum ColumnIndex
    {
      /// <summary>
      /// These values must match the column order in the XAML. Save and PrintPage switch on each
      /// column's position in Columns as if it were a ColumnIndex, and write the columns in
      /// display order.
      /// </summary>
      StartedAt = 0,
      User,
      Description,
      Path,
      Unit,
      LocNMS,
      Result,
      IP,
      Action,
      Duration
    }

    #region Provided to created a strongly typed row that can be bound to the DataGrid

    public class ActivityEntry : INotifyPropertyChanged
    {
      #region Private vars
      
      private ulong m_ActivityLogID;
      private ActionType m_Action;
      private DateTime m_StartedAt;
      private DateTime m_EndedAt;
      private string m_Path;
      private string m_Unit;
      private string m_User;
      private bool m_LocNMS;
      private bool m_Result;
      private string m_Description;
      private string m_Details;
      private UInt32 m_IP;
      private ulong m_NodeID;

      #endregion

      #region Public Properties

      public ulong ActivityLogID
      {
        get { return m_ActivityLogID; }
        set 
        { 
          m_ActivityLogID = value;

          NotifyPropertyChanged("ActivityLogID");
        }
      }

      public ActionType Action
      { 
        get { return m_Action; }
        set 
        { 
          m_Action = value;
          NotifyPropertyChanged("Action");
          // The display string derives from Action, so bindings to it are refreshed as well.
          NotifyPropertyChanged("ActionAsString");
        }
      }

      /// <summary>
      /// Used for display purposes (e.g. printing and exporting) and merely returns the label(string) corresponding to 
      /// the Action type.
      /// </summary>
      public string ActionAsString
      {
        get { return Static.GetActionTypeString(m_Action); }
      }

      public DateTime StartedAt
      { 
        get { return m_StartedAt; }
        set 
        { 
          m_StartedAt = value;
          NotifyPropertyChanged("StartedAt");
          NotifyPropertyChanged("Duration");      // the duration will need to be recalculated if this value changes
        }
      }

      public DateTime EndedAt
      { 
        get { return m_EndedAt; }
        set 
        { 
          m_EndedAt = value;
          NotifyPropertyChanged("EndedAt");
          NotifyPropertyChanged("Duration");      // the duration will need to be recalculated if this value changes
        }
      }

      /// <summary>
      /// Used for display purposes and returns a static string of the difference between Start and End times.
      /// </summary>
      public string Duration
      {
        get 
        {
          TimeSpan duration = m_EndedAt - m_StartedAt;

          if (duration.TotalMinutes < 1)      // if less than 1 min
          return ((int)duration.TotalSeconds).ToString() + " sec";
                        
          if (duration.TotalMinutes < 10)     // if less than 10 min
            return ((int)duration.TotalMinutes).ToString() + " min " + duration.Seconds.ToString() + " sec";

          return duration.TotalMinutes.ToString() + " min"; 
        }
      }

      public string Path
      { 
        get { return m_Path; }
        set 
        { 
          m_Path = value;
          NotifyPropertyChanged("Path");
        }
      }

      public string Unit
      { 
        get { return m_Unit; }
        set 
        { 
          m_Unit = value;
          NotifyPropertyChanged("Unit");
        }
      }

      public string User
      { 
        get { return m_User; }
        set 
        { 
          m_User = value;
          NotifyPropertyChanged("User");
        }
      }

      public bool LocNMS
      { 
        get { return m_LocNMS; }
        set 
        { 
          m_LocNMS = value;
          NotifyPropertyChanged("LocNMS");
        }
      }

      /// <summary>
      /// Meant to be used for easy display purposes.  Returns "NMS" or "Local" based on LocNMS bool value.
      /// </summary>
      public string LocNMSAsString
      {
        get 
        {
          // A false value means the activity came from NMS.
          if (!m_LocNMS)
            return "NMS";
          else 
            return "Local";
        }
      }

      public bool Result
      { 
        get { return m_Result; }
        set 
        { 
          m_Result = value;
          NotifyPropertyChanged("Result");
        }
      }

      /// <summary>
      /// Used for display purposes and merely returns the string corresponding to the bool value of Result
      /// </summary>
      public string ResultAsString
      {
        get 
        {
          if (!m_Result)
            return "Fail";
          else 
            return "Success";
        }
      }

      public string Description
      { 
        get { return m_Description; }
        set 
        { 
          m_Description = value;
          NotifyPropertyChanged("Description");
        }
      }

      public string Details
      { 
        get { return m_Details; }
        set 
        { 
          m_Details = value;
          NotifyPropertyChanged("Details");
        }
      }

      public uint IP
      { 
        get { return m_IP; }
        set 
        { 
          m_IP = value;
          NotifyPropertyChanged("IP");
        }
      }

      /// <summary>
      /// Returns human readable IP address in string representation.
      /// </summary>
      public string IPAsString
      {
        get { return ULongToIP(m_IP); }
      }

      public ulong NodeID
      {
        get { return m_NodeID; }
        set 
        { 
          m_NodeID = value;
          NotifyPropertyChanged("NodeID");
        }
      }
      #endregion

      #region Events

      public event PropertyChangedEventHandler PropertyChanged;

      private void NotifyPropertyChanged(string propertyName)
      {
        if (PropertyChanged != null)
        {
          PropertyChanged(this, new PropertyChangedEventArgs(propertyName));
        }
      }

      #endregion

      /// <summary>
      /// Returns IP of presently selected node in readable format.
      /// </summary>
      /// <param name="longIP"></param>
      /// <returns>string</returns>
      public static string ULongToIP(UInt32 longIP)
      {
        string longIPToStr = string.Empty;

        // The lowest byte is written first. For example, 0x0100007F gives 127.0.0.1.
        for (int _i = 0; _i < 4; ++_i)      // IP addr is 4 octets long
        {
          int part = (int)(longIP & 255);
          longIP = longIP >> 8;               // shift up 8 bits

          longIPToStr = _i == 0 ? part.ToString() : longIPToStr + "." + part;
        }

        return longIPToStr;
      }
    }

    #endregion

    #region Events

    /// <summary>
    /// OnError is raised when Save, Print or PrintPage catches an exception.
    /// </summary>
    public event ErrorHandler OnError;
    public delegate void ErrorHandler(System.Exception ex);

    public event System.EventHandler SelectedCellsChanged;

    #endregion
    
    #region Private vars

    private SaveFileDialog m_SaveFileDialog;

    private System.Windows.Forms.PrintDialog m_PrintDialog;
    private Pen m_PrintPen;
    private StringFormat m_PrintSf;
    private Font m_HeaderFont;
    private int m_GridItemCurrIndex;        // rest to 0 when print job starts
    private int m_PrintPageCounter;         // proper pagination count
    private string m_PrintHeader;
    private DateTime m_PrintTime;

    private System.Resources.ResourceManager LocRM = null;

    #endregion

    #region Constructor
    public  ActivityLog()
    {
      InitializeComponent();
      // Headers are looked up in the VALREVEX.AlarmsHistStrings resources of this assembly.
      LocRM = new System.Resources.ResourceManager("VALREVEX.AlarmsHistStrings", typeof(ActivityLog).Assembly);

      //Set the localized headers
      myDataGrid.Columns[(int)ColumnIndex.Action].Header = LocRM.GetString("Action");
      myDataGrid.Columns[(int)ColumnIndex.StartedAt].Header = LocRM.GetString("Time");
      myDataGrid.Columns[(int)ColumnIndex.Path].Header = LocRM.GetString("Path");
      myDataGrid.Columns[(int)ColumnIndex.Unit].Header = LocRM.GetString("Unit");
      myDataGrid.Columns[(int)ColumnIndex.User].Header = LocRM.GetString("User");
      // The Loc/NMS header is fixed text. Description, IP and Duration keep their XAML headers.
      myDataGrid.Columns[(int)ColumnIndex.LocNMS].Header = "Loc/NMS";
      myDataGrid.Columns[(int)ColumnIndex.Result].Header = LocRM.GetString("Result");
    }
    #endregion

    #region Methods
    /// <summary>
    /// Clean up allocated resources
    /// </summary>
    public void Dispose()
    {
      if (m_SaveFileDialog != null)
      {
        m_SaveFileDialog.Dispose();
        m_SaveFileDialog = null;
      }
      if (m_PrintDialog != null)
      {
        // The document is disposed along with its dialog, since both are created together in
        // Print.
        m_PrintDialog.Document.Dispose();
        m_PrintDialog.Dispose();
        m_PrintDialog = null;
      }
      if (m_PrintPen != null)
      {
        m_PrintPen.Dispose();
        m_PrintPen = null;
      }
      if (m_PrintSf != null)
      {
        m_PrintSf.Dispose();
        m_PrintSf = null;
      }
      if (m_HeaderFont != null)
      {
        m_HeaderFont.Dispose();
        m_HeaderFont = null;
      }
    }

    /// <summary>
    /// Populates the  DataGrid by converting the list of IActivities passed in to the Grid's own ActivityEntry class.
    /// </summary>
    /// <param name="Activities">An enumerable list of IActivities to put in the Grid, or null to leave the grid unchanged.</param>
    public void PopulateGridView(IEnumerable<IActivity> Activities)
    {
      // make stongly type List or items rows
      List<ActivityEntry> entries = new List<ActivityEntry>();

      // A null list leaves the grid untouched, and null items in the list are skipped.
      if (Activities != null)
      {
        foreach (IActivity activity in Activities)
        {
          if ( activity != null)
            entries.Add(
              new ActivityEntry()
              {
                ActivityLogID = activity.ActivityLogID,
                Action = activity.Action,
                StartedAt = new DateTime(activity.StartedAt.Ticks, DateTimeKind.Utc).ToLocalTime(),
                EndedAt = new DateTime(activity.EndedAt.Ticks, DateTimeKind.Utc).ToLocalTime(),
                Path = activity.Address,
                Unit = activity.Unit,
                User = activity.UserID,
                LocNMS = activity.Local,
                Result = activity.Successful,
                Description = activity.Description,
                Details = activity.Details,
                IP = activity.IP,
                NodeID = activity.NodeID
              }
            );
        }

        myDataGrid.ItemsSource = entries;
        // The newest entries are shown first.
        myDataGrid.Items.SortDescriptions.Add(new System.ComponentModel.SortDescription("StartedAt", System.ComponentModel.ListSortDirection.Descending));
      }

      //Fire off event to let whomever is listening that the grid changed
      if (SelectedCellsChanged != null)
      {
        // This fires even when the list was null and the grid did not change.
        SelectedCellsChanged(this, EventArgs.Empty);
      }
    }

    /// <summary>
    /// Returns true if the Grid is populated and can be printed
    /// </summary>
    public bool CanPrint { get { return this.myDataGrid.Items.Count > 0; } }

    /// <summary>
    /// Returns true if the Grid is populated and can be saved
    /// </summary>
    public bool CanSave { get { return this.myDataGrid.Items.Count > 0; } }

    /// <summary>
    /// Saves out the grid view as an HTML file with the header filename and title
    /// </summary>
    /// <param name="FName">The default filename</param>
    /// <param name="Header">The header for the HTML title, or null to use the FileName</param>
    public void Save(string FName, string Header)
    {
      try
      {
        // An empty grid returns before any dialog opens.
        if (this.myDataGrid.Items.Count == 0) return;

        if (m_SaveFileDialog == null)
        {
          m_SaveFileDialog = new SaveFileDialog();
          m_SaveFileDialog.DefaultExt = "htm";
          m_SaveFileDialog.Filter = "HTML (*.htm)|*.htm|Comma-Seperated Values (*.csv)|*.csv|Text (*.txt)|*.txt";
        }

        m_SaveFileDialog.FileName = FName;

        if (m_SaveFileDialog.ShowDialog() == System.Windows.Forms.DialogResult.OK)
        {
          // FilterIndex is 1-based, and SaveType must list its members in the same order as the
          // Filter string. HTML is index 1, CSV is 2 and TXT is 3.
          bool HtmlFormat = (m_SaveFileDialog.FilterIndex == (int)SaveType.HTML + 1);
          bool TxtFormat = (m_SaveFileDialog.FilterIndex == (int)SaveType.TXT + 1);
          // Any index that is neither HTML nor TXT is written as CSV.
          bool CsvFormat = !(HtmlFormat || TxtFormat);

          if (m_SaveFileDialog.FileName.Length > 0)
          {
            // open the file for writing
            using (TextWriter tw = File.CreateText(m_SaveFileDialog.FileName))
            {
              if (HtmlFormat)
              {
                tw.Write("<!DOCTYPE html><HTML><HEAD><TITLE>");

                if (Header != null) tw.Write(System.Net.WebUtility.HtmlEncode(Header));
                else tw.Write(System.Net.WebUtility.HtmlEncode(FName));

                tw.Write(", saved " + DateTime.Now.ToString("G"));
                tw.Write("</TITLE></HEAD><BODY bgcolor=white text=black><BASEFONT face=Tahoma>" + Environment.NewLine);

                tw.Write("<TABLE border=1 cellspacing=0 cellpadding=3>" + Environment.NewLine);
              }

              // Calculate order of columns in display
              var visibleColumns = new List<Tuple<int, string>>();
              foreach (DataGridColumn col in this.myDataGrid.Columns.OrderBy(c => c.DisplayIndex))
              {
                if (col.Visibility == System.Windows.Visibility.Visible)
                  visibleColumns.Add(Tuple.Create(this.myDataGrid.Columns.IndexOf(col), col.Header.ToString()));
              }

              // Details gets an index one past the largest visible one. It is added last and
              // never matches a ColumnIndex case. With all ten columns visible it is 10.
              int DetailsColIdx = visibleColumns.Max(c => c.Item1) + 1;
              visibleColumns.Add(Tuple.Create(DetailsColIdx, "Details"));

              // Write columns header
              {
                bool FirstTime = true;

                if ( HtmlFormat ) tw.Write("<TR>" + Environment.NewLine);

                foreach (var visibleCol in visibleColumns)
                {
                  if ( HtmlFormat ) tw.Write("<TD align=center><B>");

                  if (CsvFormat && !FirstTime)
                    tw.Write(",");
                  if (TxtFormat && !FirstTime)
                    tw.Write("\t");
                  
                  tw.Write(HtmlFormat ? System.Net.WebUtility.HtmlEncode(visibleCol.Item2) : visibleCol.Item2);

                  if (HtmlFormat)
                    tw.Write("</B></TD>" + Environment.NewLine);
                  
                  FirstTime = false;
                }

                if ( HtmlFormat ) tw.Write("</TR>" + Environment.NewLine);

                tw.WriteLine();
              }

              // Write every visible row
              foreach (ActivityEntry item in this.myDataGrid.Items)
              {
                if ( HtmlFormat ) tw.Write("<TR>" + Environment.NewLine);

                // Write every column in visible area
                {
                  bool FirstTime = true;

                  foreach (var visibleCol in visibleColumns)
                  {
                    string StartData = "", EndData = "";
                    
                    if (HtmlFormat)
                    {
                      string Style = "";
                      // Details cells wrap in a narrow, smaller column. Column index 0 is the
                      // Time column, which is kept on one line.
                      if (visibleCol.Item1 == DetailsColIdx) Style = "word-wrap:break-word;font-size:smaller;max-width:200px";
                      else if (visibleCol.Item1 == 0) Style = "white-space:nowrap";

                      StartData = "<TD align=left valign=top" + (Style == "" ? "" : " style=\"" + Style + "\"") + ">";
                      EndData = "</TD>" + Environment.NewLine;
                    }
                    else if (TxtFormat) StartData = (FirstTime ? "" : "\t");
                    else if (CsvFormat) StartData = (FirstTime ? "" : ",");

                    string ColData = "";
                    if (visibleCol.Item1 == DetailsColIdx)
                    {
                      // "$1" puts the matched line breaks back after the <br>, so the HTML source
                      // keeps its lines.
                      var LineBreak = HtmlFormat ? "<br>$1" : " | ";
                      var DetailsText = item.Details.Trim();
                      // The text is encoded before the line breaks are replaced. Otherwise the
                      // inserted <br> would itself be encoded.
                      if (HtmlFormat) DetailsText = System.Net.WebUtility.HtmlEncode(DetailsText);
                      ColData = Regex.Replace( DetailsText, @"([\r\n]+)", LineBreak );
                    }
                    else switch (visibleCol.Item1)
                    {
                      case (int)ColumnIndex.Action: ColData = item.ActionAsString; break;
                      case (int)ColumnIndex.StartedAt: ColData = item.StartedAt.ToString(); break;
                      case (int)ColumnIndex.Duration: ColData = item.Duration.ToString(); break;
                      case (int)ColumnIndex.Path: ColData = item.Path; break;
                      case (int)ColumnIndex.Unit: ColData = item.Unit; break;
                      case (int)ColumnIndex.User: ColData = item.User.ToString(); break;
                      case (int)ColumnIndex.LocNMS: ColData = item.LocNMSAsString; break;
                      case (int)ColumnIndex.Result: ColData = item.ResultAsString; break;
                      case (int)ColumnIndex.IP: ColData = item.IPAsString; break;
                      case (int)ColumnIndex.Description: ColData = item.Description; break;
                      default: break;
                    }
                    ColData = ColData.Trim();
                    // Details was already encoded above, so it is skipped here to avoid encoding
                    // it twice.
                    if (HtmlFormat && visibleCol.Item1 != DetailsColIdx) ColData = System.Net.WebUtility.HtmlEncode(ColData);
                    // An empty cell gets a non-breaking space so the cell still renders.
                    if (HtmlFormat && ColData == "") ColData = "&nbsp;";
                    if (CsvFormat)
                    {
                      // Single quotes also force quoting, not only commas and double quotes.
                      char[] MustBeQuoted = { ',', '\"', '\'' };
                      // Embedded quotes are doubled before the value is wrapped. For example, a"b
                      // becomes "a""b".
                      ColData = ColData.Replace("\"", "\"\"");
                      if (ColData.IndexOfAny(MustBeQuoted) >= 0)
                      {
                        ColData = "\"" + ColData + "\"";
                      }
                    }

                    tw.Write( StartData + ColData + EndData );
                    
                    FirstTime = false;
                  }

                  if (HtmlFormat)
                    tw.Write("</TR>" + Environment.NewLine);

                  tw.WriteLine();
                }
              }
              tw.WriteLine();

              if (HtmlFormat)
                tw.Write("</TABLE></BODY></HTML>" + Environment.NewLine);
              
              tw.Close();
            }
          }
        }
      }
      catch (System.Exception ex)
      {
        // Save reports the failure to the user and also raises OnError. Print and PrintPage only
        // raise OnError.
        System.Windows.Forms.MessageBox.Show("Error writing to file:" + Environment.NewLine + Environment.NewLine + ex.Message);
        if (OnError != null) OnError(ex);
        return;
      }
    }

    /// <summary>
    /// Prints the grid using the specified header.  Calls PrintPage.
    /// </summary>
    /// <param name="Header">The header for the top of the printed form</param>
    public void Print(string Header)
    {
      try
      {
        if (this.myDataGrid.Items.Count == 0) return;

        // The dialog, document, pen, format and header font are created once and then reused.
        // Later calls keep the printer settings chosen earlier.
        if (m_PrintDialog == null)
        {
          // create the print document first
          m_PrintDialog = new System.Windows.Forms.PrintDialog();

          m_PrintDialog.Document = new System.Drawing.Printing.PrintDocument();
          m_PrintDialog.Document.PrintPage += new PrintPageEventHandler(this.PrintPage);
          // Landscape gives the ten columns plus Details more width.
          m_PrintDialog.Document.DefaultPageSettings.Landscape = true;

          // create other graphics objects
          m_PrintPen = new Pen(System.Drawing.Color.Black, 0.5f);
          m_PrintSf = new System.Drawing.StringFormat();
          m_HeaderFont = new System.Drawing.Font("Tahoma", 9f);
        }

        if (m_PrintDialog.ShowDialog() == System.Windows.Forms.DialogResult.OK)
        {
          // Both counters must be reset before Print(). PrintPage runs once per page, numbers
          // pages from m_PrintPageCounter and resumes rows from m_GridItemCurrIndex.
          m_PrintPageCounter = 0;
          m_GridItemCurrIndex = 0;

          m_PrintHeader = Header;
          m_PrintTime = DateTime.Now;

          m_PrintDialog.Document.Print();
        }
      }
      catch (System.Exception ex)
      {
        if (OnError != null)
          OnError(ex);
      }
    }
    #endregion

    #region Properties

    /// <summary>
    /// Returns number of Items in datagrid
    /// </summary>
    public int ItemsCount
    {
      get { return myDataGrid.Items.Count; }
    }
    
    /// <summary>
    /// Returns the datagrid entry (as ActivityEntry from View) that the user has selected
    /// </summary>
    public ActivityEntry SelectedEntry
    {
      get 
      { 
        return (ActivityEntry)myDataGrid.SelectedItem; 
      }
    }

    #endregion

    #region Private Methods

    private enum SaveType
    {
      HTML,
      CSV,
      TXT
    }

    private class PrintRowInfo
    {
      public string Text;
      public System.Drawing.RectangleF Box;
      public System.Drawing.Font Font;

      public PrintRowInfo(
          string _text
        , System.Drawing.RectangleF _box
        , Font _font
      ) 
      {
        Text = _text;
        Box = _box;
        Font = _font;
      }
    }

    /// <summary>Helper to format the printpage</summary>
    /// Provided as arg to delegate that you pass into PrintDocument
    /// "This event is raised when the output to print for the current page is needed."
    private void PrintPage(object sender, PrintPageEventArgs ev)
    {
      Font HdrFont = null; 
      Font FullFont = null; 
      Font DetailsFont = null;

      try
      {
        var myDataGridItemList = myDataGrid.Items;

        // Initialise variables
        float LeftX = ev.MarginBounds.Left;
        float RightX = ev.MarginBounds.Right;
        float PageHeight = ev.MarginBounds.Bottom - ev.MarginBounds.Top;
        ev.HasMorePages = false;
        // The counter gives 1 on the first page, because it was reset to 0 just before.
        m_PrintPageCounter++;

        // print at top
        {
          float CurTopY = ev.MarginBounds.Top;

          // Print header at top
          {
            // m_PrintSf is shared, so its alignment is set before each use.
            m_PrintSf.Alignment = System.Drawing.StringAlignment.Near;
            ev.Graphics.DrawString("VistaNET: " + m_PrintHeader, m_HeaderFont, Brushes.Black, LeftX, CurTopY, m_PrintSf);

            RectangleF headerTimeRect = new RectangleF(LeftX, CurTopY, RightX - LeftX, m_HeaderFont.GetHeight(ev.Graphics));
            m_PrintSf.Alignment = System.Drawing.StringAlignment.Far;
            ev.Graphics.DrawString(m_PrintTime.ToString("G") + "    Page " + m_PrintPageCounter.ToString(), m_HeaderFont, Brushes.Black, headerTimeRect, m_PrintSf);

            CurTopY = headerTimeRect.Bottom;
            ev.Graphics.DrawLine(m_PrintPen, LeftX, CurTopY, RightX, CurTopY);
            // A gap as tall as the header line is left below the rule.
            CurTopY += headerTimeRect.Height;
          }

          m_PrintSf.Alignment = System.Drawing.StringAlignment.Near;

          // Calculate order of columns in display
          var visibleColumns = new List<Tuple<int, string, float>>();
          float totalDividedWidth = 0;

          foreach (DataGridColumn col in myDataGrid.Columns.OrderBy(c => c.DisplayIndex))
          {
            if (col.Visibility == System.Windows.Visibility.Visible)
            {
              var Width = (float)col.Width.DisplayValue;
              totalDividedWidth += Width;

              visibleColumns.Add(Tuple.Create(col.DisplayIndex, col.Header.ToString(), Width));
            }
          }
          {
            // Details gets a quarter of the summed visible widths. For example, 800 units of
            // columns give Details 200, for a total of 1000.
            var DetailsWidth = totalDividedWidth * 0.25f;
            totalDividedWidth += DetailsWidth;

            // Details is added last, so after the column loop colIdx points at it.
            visibleColumns.Add(Tuple.Create(-1, "Details", DetailsWidth));
          }

          var numColumns = visibleColumns.Count;

          // Setup values used for all drawing operations on this page
          var WidthFactor = (RightX - LeftX) / totalDividedWidth;
          visibleColumns = visibleColumns.Select(c => Tuple.Create(c.Item1, c.Item2, c.Item3 * WidthFactor)).ToList();

          {
            // The font size follows the grid font size and the width factor, clamped to the range
            // 6.5 to 10. For example, a size of 12 with a factor of 1.0 gives 7.2.
            float FontSize = (float)(myDataGrid.FontSize * (WidthFactor - 0.4));
            if (FontSize > 10f) FontSize = 10f;
            else if (FontSize < 6.5f) FontSize = 6.5f;

            // The Details font is 1.5 points smaller than the body font, but never below 6.5.
            float HeaderSize = (float)Math.Max(FontSize - 1.5, 6.5);

            HdrFont = new System.Drawing.Font("Tahoma", (float)(FontSize * 0.9));
            FullFont = new Font("Tahoma", FontSize);
            DetailsFont = new Font("Tahoma", HeaderSize);
          }

          float RowHeight = FullFont.GetHeight(ev.Graphics);

          // Write the column headers for readability
          {
            m_PrintSf.Alignment = StringAlignment.Center;
            float CurLeftX = LeftX;

            for (int i = 0; i < visibleColumns.Count; ++i)
            {
              var colHeaderRect = new RectangleF(CurLeftX, CurTopY, visibleColumns[i].Item3, RowHeight);

              ev.Graphics.FillRectangle(Brushes.Gainsboro, colHeaderRect);
              ev.Graphics.DrawString(visibleColumns[i].Item2, HdrFont, Brushes.Black, colHeaderRect, m_PrintSf);
              ev.Graphics.DrawRectangle(m_PrintPen, CurLeftX, CurTopY, visibleColumns[i].Item3, RowHeight);

              CurLeftX += visibleColumns[i].Item3;
            }

            CurTopY += RowHeight;
            m_PrintSf.Alignment = System.Drawing.StringAlignment.Near;
          }

          // Calculate what will fit on page
          var pageItemText = new List<List<string>>();
          var pageItemDisplay = new List<List<Font>>();
          var pageItemHeights = new List<float>();
          var pageItemTops = new List<float>();

          int displayItemCount = 0;
          // Ordinary cells are measured up to a quarter of the page height. Details may grow to
          // the space left below the headers.
          float MaxDetailsHeight = PageHeight * 0.25f;
          float FreshPageSpace = ev.MarginBounds.Bottom - CurTopY;
          while (m_GridItemCurrIndex < myDataGridItemList.Count)
          {
            // Calculate heights of current row item
            var rowTextList = new List<string>();
            var rowFontList = new List<Font>();
            float currItemHeight = RowHeight;

            ActivityEntry current = (ActivityEntry)myDataGridItemList[m_GridItemCurrIndex];

            // this is a bit of a fudge, but should be OK only needing to update two places if Activities change.

            int colIdx = 0;
            foreach (DataGridColumn col in myDataGrid.Columns.OrderBy(c => c.DisplayIndex))
            {
              if (col.Visibility == System.Windows.Visibility.Visible)
              {
                string itemText = "";

                // The mapping here must match the switch in Save. Both rely on the column's
                // position in Columns equalling ColumnIndex.
                switch (myDataGrid.Columns.IndexOf(col))
                {
                  case (int)ColumnIndex.Action: itemText = current.ActionAsString; break;
                  case (int)ColumnIndex.StartedAt: itemText = current.StartedAt.ToString(); break;
                  case (int)ColumnIndex.Duration: itemText = current.Duration.ToString(); break;
                  case (int)ColumnIndex.Path: itemText = current.Path; break;
                  case (int)ColumnIndex.Unit: itemText = current.Unit; break;
                  case (int)ColumnIndex.User: itemText = current.User.ToString(); break;
                  case (int)ColumnIndex.LocNMS: itemText = current.LocNMSAsString; break;
                  case (int)ColumnIndex.Result: itemText = current.ResultAsString; break;
                  case (int)ColumnIndex.IP: itemText = current.IPAsString; break;
                  case (int)ColumnIndex.Description: itemText = current.Description; break;
                  default: break;
                }

                currItemHeight = Math.Max(currItemHeight, ev.Graphics.MeasureString(itemText, FullFont, new SizeF(visibleColumns[colIdx].Item3, MaxDetailsHeight), m_PrintSf).Height);

                rowFontList.Add(FullFont);
                rowTextList.Add(itemText);

                colIdx++;
              }
            }

            // get string for the details column
            var detailsText = current.Action == ActionType.FRAViewOpened
                              ? current.Details
                              : Regex.Replace(current.Details.Trim(), @"[\r\n]+", " | ");

            // Get display height, determine if this item will fit on page
            currItemHeight = Math.Min(Math.Max(currItemHeight, ev.Graphics.MeasureString(detailsText, DetailsFont, new SizeF(visibleColumns[colIdx].Item3, FreshPageSpace), m_PrintSf).Height), FreshPageSpace);
            rowFontList.Add(DetailsFont);
            rowTextList.Add(detailsText);
            // A row that does not fit leaves m_GridItemCurrIndex unchanged, so the next page
            // starts with that row.
            if (CurTopY + currItemHeight > ev.MarginBounds.Bottom)
            {
              ev.HasMorePages = true;
              break;
            }

            // item will fit on this page
            pageItemText.Add(rowTextList);
            pageItemDisplay.Add(rowFontList);
            pageItemHeights.Add(currItemHeight);
            pageItemTops.Add(CurTopY);

            CurTopY += currItemHeight;
            m_GridItemCurrIndex++;
          }
          // A row is cut to the space below the headers, so only a page without such space
          // ends the job here.
          displayItemCount = pageItemText.Count;
          bool DoPrint = true;

          //
          // print the page content
          //

          if (displayItemCount < 1)
          {
            ev.HasMorePages = false;
            DoPrint = false;
          }
          else if ( displayItemCount != pageItemText.Count
                 || displayItemCount != pageItemDisplay.Count
                 || displayItemCount != pageItemHeights.Count
                 || displayItemCount != pageItemTops.Count
                 || numColumns != visibleColumns.Count
                 || pageItemText.Any(l => l.Count != numColumns)
                 || pageItemDisplay.Any(l => l.Count != numColumns)
                 )
          {
            ev.HasMorePages = false;
            DoPrint = false;
          }

          if ( DoPrint )
          {
            for (int i = 0; i < displayItemCount; ++i)
            {
              float itemTop = pageItemTops[i];
              float itemBottom = itemTop + pageItemHeights[i];

              // bottom hor line
              ev.Graphics.DrawLine(m_PrintPen, LeftX, itemBottom, RightX, itemBottom);

              // rt vert line
              ev.Graphics.DrawLine(m_PrintPen, RightX, itemTop, RightX, itemBottom);

              // lt vert line
              float currLeftX = LeftX;

              for (int j = 0; j < numColumns; ++j)
              {
                float nextLeftX = currLeftX + visibleColumns[j].Item3;
                ev.Graphics.DrawLine(m_PrintPen, currLeftX, itemTop, currLeftX, itemBottom);

                // print single item text
                ev.Graphics.DrawString(pageItemText[i][j], pageItemDisplay[i][j], Brushes.Black, 
                                      new System.Drawing.RectangleF(currLeftX, itemTop, nextLeftX - currLeftX, itemBottom - itemTop)
                                      );

                currLeftX = nextLeftX;
              }
            }
          }
        }
      }
      catch (System.Exception ex)
      {
        if (OnError != null) OnError(ex);
      }
      finally
      {
        // The fonts are created per page from that page's scale, so they are disposed on every
        // page.
        if ( HdrFont != null ) HdrFont.Dispose();
        if ( FullFont != null ) FullFont.Dispose();
        if ( DetailsFont != null ) DetailsFont.Dispose(); 
      }
    }
    

    #endregion

    #region Event Handlers
    /// <summary>
    /// The grid's own sender and arguments are forwarded unchanged.
    /// </summary>
    private void myDataGrid_SelectedCellsChanged(object sender, SelectedCellsChangedEventArgs e)
    {
      if (SelectedCellsChanged != null)
      {
        SelectedCellsChanged(sender, e);
      }
    }
    #endregion

    private void myDataGrid_LoadingRowDetails(object sender, DataGridRowDetailsEventArgs e)
    {

    }

  }
}
