/*
 * Holds the payload of the manager's document-selection event: the active report's columns, class
 * name and report type, fixed at construction and exposed read-only.
 */
using System.Collections.Generic;
using System.Windows;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;

namespace TrafficAnalyser
{
    public class DocumentSelectionChangedEventArgs : RoutedEventArgs
    {
        #region Member Variables

        private readonly List<Column> mColumns;
        private readonly string mReportName;
        private readonly ReportAnalyserBase.ReportTypes mReportType;

        #endregion

        #region Constructors

        /// <summary>
        /// The manager passes null columns and an empty name when no report document is active, so
        /// handlers must allow for both.
        /// </summary>
        public DocumentSelectionChangedEventArgs(List<Column> columns, string reportName, ReportAnalyserBase.ReportTypes reportType)
        {
            mColumns = columns;
            mReportName = reportName;
            mReportType = reportType;
        }

        #endregion

        #region Access Methods

        public List<Column> Columns
        {
            get { return mColumns; }
        }

        public string ReportName
        {
            get
            {
                return mReportName;
            }
        }

        public ReportAnalyserBase.ReportTypes ReportType
        {
            get { return mReportType; }
        }

        #endregion
    }
}
