/*
 * Shows one docked report in either a pie chart or a data grid, chosen by ReportType, or shows a
 * no-records message when there is no data. The column and data setters send their values to the
 * control that matches ReportType. The title-related setters rebuild the document title and label.
 * Column-visibility changes are re-raised as a bubbling event and saved to the registry under the
 * report class name.
 */
using System.Collections.Generic;
using System.Windows;
using System.Windows.Media;
using AvalonDock;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.Registry;
using TrafficAnalyser.ReportBase;

namespace TrafficAnalyser
{
    /// <summary>
    /// Interaction logic for ReportViewDocument.xaml
    /// </summary>
    public partial class ReportViewDocument : DocumentContent
    {
        #region Member Variables

        private string m_RingAlias;
        private string m_ReportClassName;
        private string m_ReportTitle;
        private bool m_ShowRingAlias;
        private List<Column> m_ReportColumns;
        private List<List<object>> m_ReportData;
        private bool mShowReportCategory;

        #endregion

        #region Constructors

        /// <summary>
        /// ReportType is assigned first because the column and data setters branch on it. Titles
        /// built by the earlier setters leave the category out, because ShowReportCategory is still
        /// false; the last line rebuilds the title with the category included.
        /// </summary>
        public ReportViewDocument(ReportAnalyserBase.ReportTypes reportType, string reportTitle, string reportCategory, string reportClassName) : base()
        {
            this.InitializeComponent();
            ReportType = reportType;
            ReportCategory = reportCategory;
            ReportTitle = reportTitle;
            ReportClassName = reportClassName;
            RingAlias = string.Empty;
            // Starts from the shared ReportView.ShowRingAlias flag, so a new document follows the
            // last choice made on any document.
            ShowRingAlias = ReportView.ShowRingAlias;
            ShowReportCategory = true;
        }

        #endregion

        #region Column Visibility Changed

        public delegate void ColumnVisibilityChangedEventHandler(object sender, ColumnVisibilityChangedEventArgs e);

        public event ColumnVisibilityChangedEventHandler ColumnVisibilityChanged
        {
            add { AddHandler(ColumnVisibilityChangedEvent, value); }
            remove { RemoveHandler(ColumnVisibilityChangedEvent, value); }
        }

        /// <summary>
        /// Re-raises a column-visibility change as this document's own bubbling event, which
        /// DockManager.AddDocument subscribes to, and then saves the new state in the registry.
        /// </summary>
        private void OnColumnVisibilityChanged(object sender, ColumnVisibilityChangedEventArgs e)
        {
            ColumnVisibilityChangedEventArgs args = new ColumnVisibilityChangedEventArgs(e.GridColumn, e.IsVisible, e.ReportClassName);
            args.RoutedEvent = ColumnVisibilityChangedEvent;
            RaiseEvent(args);
            SetRegistryForColumnVisibility(e.GridColumn, e.IsVisible);
        }

        private static readonly RoutedEvent ColumnVisibilityChangedEvent = EventManager.RegisterRoutedEvent
            ("ColumnVisibilityChanged", RoutingStrategy.Bubble, typeof(ColumnVisibilityChangedEventHandler), typeof(ReportViewDocument));

        #endregion

        #region Access Methods

        public System.Windows.Controls.DataGrid Grid
        {
            get { return this.reportDataGrid; }
        }

        /// <summary>
        /// A pie chart receives only the column headers as strings, while every other report type
        /// gives the full Column list to the grid. A later change of ReportType does not move the
        /// columns to the other control.
        /// </summary>
        public List<Column> ReportColumns
        {
            get { return m_ReportColumns; }
            set
            {
                m_ReportColumns = value;

                switch (ReportType)
                {
                    case ReportAnalyserBase.ReportTypes.PieChart:
                        var listOfColumnHeaders = new List<string>();
                        foreach (Column col in value)
                        {
                            listOfColumnHeaders.Add(col.Header);
                        }
                        this.reportPieChart.ReportColumns = listOfColumnHeaders;
                        break;
                    default:
                        this.reportDataGrid.ReportColumns = value;
                        break;
                }
            }
        }

        public List<List<object>> ReportData
        {
            get { return m_ReportData; }
            set
            {
                // Like ReportColumns, the rows go only to the control chosen by the current
                // ReportType.
                m_ReportData = value;

                switch (ReportType)
                {
                    case ReportAnalyserBase.ReportTypes.PieChart:
                        this.reportPieChart.ReportData = value;
                        break;
                    default:
                        this.reportDataGrid.ReportData = value;
                        break;
                }
            }
        }

        public string ReportCategory
        {
            get;
            set;
        }

        public string ReportClassName
        {
            get
            {
                return m_ReportClassName;
            }
            set
            {
                m_ReportClassName = value;
                // The grid receives the class name whatever the report type.
                this.reportDataGrid.ReportClassName = this.m_ReportClassName;
            }
        }

        public string ReportTitle
        {
            get { return m_ReportTitle;  }
            set
            {
                // An unchanged title skips the update; a new title also becomes the pie chart's
                // PlottedProperty.
                if (m_ReportTitle != value)
                {
                    m_ReportTitle = value;
                    this.reportPieChart.PlottedProperty = m_ReportTitle;
                    UpdateTitle();
                }
            }
        }

        public string RingAlias
        {
            get { return m_RingAlias; }
            set
            {
                if (m_RingAlias != value)
                {
                    m_RingAlias = value;
                    UpdateTitle();
                }
            }
        }

        /// <summary>
        /// Write-only; the value goes straight to the grid and is not stored here.
        /// </summary>
        public bool ShowNodeAlias
        {
            set
            {
                this.reportDataGrid.ShowNodeAlias = value;
            }
        }

        public bool ShowRingAlias
        {
            // Readable only inside this class, where UpdateTitle uses it.
            private get { return m_ShowRingAlias; }
            set
            {
                // Writing the shared ReportView.ShowRingAlias makes the latest setting the default
                // for documents created later.
                m_ShowRingAlias = value;
                UpdateTitle();
                ReportView.ShowRingAlias = m_ShowRingAlias;
            }
        }

        public bool ShowReportCategory
        {
            get { return mShowReportCategory; }
            set
            {
                mShowReportCategory = value;
                UpdateTitle();
            }
        }
        public ReportAnalyserBase.ReportTypes ReportType
        {
            get;
            set;
        }

        #endregion

        #region Event Handlers

        public override void Show(DockingManager manager)
        {
            // ReportData must be set before Show is called. With no rows, both views are hidden
            // and the label shows a message instead of the title.
            if (this.ReportData.Count <= 0)
            {
                //No Report data found. show a message.
                lblTitle.Visibility = Visibility.Visible;
                lblTitle.Content = "No matching records were found.";
                reportDataGrid.Visibility = Visibility.Hidden;
                reportPieChart.Visibility = Visibility.Hidden;
            }
            else
            {
                // Only PieChart, Grid and NodeDetails are handled; any other type, such as
                // Summary, leaves the visibilities as they are.
                switch (ReportType)
                {
                    case ReportAnalyserBase.ReportTypes.PieChart:
                        reportPieChart.Visibility = Visibility.Visible;
                        lblTitle.Visibility = Visibility.Hidden;
                        lblTitle.Content = string.Empty;
                        reportDataGrid.Visibility = Visibility.Hidden;
                        break;
                    case ReportAnalyserBase.ReportTypes.Grid:
                    case ReportAnalyserBase.ReportTypes.NodeDetails:
                        reportPieChart.Visibility = Visibility.Hidden;
                        lblTitle.Visibility = Visibility.Hidden;
                        lblTitle.Content = string.Empty;
                        reportDataGrid.Visibility = Visibility.Visible;
                        break;
                }
            }
            // The visibilities are settled before the base class docks the document in the
            // manager.
            base.Show(manager);
        }

        /// <summary>
        /// DockManager.UpdateColumnVisibility calls this for each document of the matching report;
        /// it updates the grid and writes the same state to the registry.
        /// </summary>
        public void UpdateColumnVisibility(Column column, bool isVisible)
        {
            this.reportDataGrid.UpdateColumnVisibilityState(column, isVisible);
            SetRegistryForColumnVisibility(column, isVisible);
        }

        /// <summary>
        /// DockManager passes an empty string to clear the filter when this document stops being
        /// active.
        /// </summary>
        public void UpdateFilteredData(string inputText)
        {
            this.reportDataGrid.UpdateFilteredView(inputText);
        }

        #endregion

        #region Miscellaneous

        public Visual PieChartVisual
        {
            get
            {
                return this.reportPieChart;
            }
        }

        private void SetRegistryForColumnVisibility(Column column, bool isVisible)
        {
            // Registry settings are keyed by report class name and column header, so all documents
            // of one report share them.
            ReportSpecificView reportSpecViewRegistry = new ReportSpecificView(this.ReportClassName);
            reportSpecViewRegistry.SetColumnVisibility(column.Header , isVisible);
        }

        private void UpdateTitle()
        {
            // Example: category "Traffic", title "Calls", alias "R1" and both flags true give
            // "Traffic: Calls [R1]". With ShowReportCategory false the result is "Calls [R1]", and
            // an empty alias drops the bracket.
            string title = ShowReportCategory ? string.Format("{0}: {1}", ReportCategory, ReportTitle) : ReportTitle;
            Title = ShowRingAlias && !string.IsNullOrEmpty(RingAlias) ? string.Format("{0} [{1}]", title, RingAlias) : title;
            // The same text becomes both the document Title and the label content.
            this.lblTitle.Content = Title;
        }
        #endregion
    }
}
