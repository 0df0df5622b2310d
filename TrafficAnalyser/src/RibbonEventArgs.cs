using System.Windows;
using TrafficAnalyser.Helpers;

namespace TrafficAnalyser
{
    /// <summary>
    /// A report column was hidden or shown (grid header menu or View tab), for the report class named.
    /// </summary>
    public class ColumnVisibilityChangedEventArgs : RoutedEventArgs
    {
        public ColumnVisibilityChangedEventArgs(Column gridColumn, bool isVisible, string reportClassName)
        {
            GridColumn = gridColumn;
            IsVisible = isVisible;
            ReportClassName = reportClassName;
        }

        public Column GridColumn { get; private set; }
        public bool IsVisible { get; private set; }
        public string ReportClassName { get; private set; }
    }

    /// <summary>
    /// Export the current report (false) or all grid reports (true).
    /// </summary>
    public class ExportEventArgs : RoutedEventArgs
    {
        public ExportEventArgs(bool exportAll)
        {
            ExportAll = exportAll;
        }

        public bool ExportAll { get; private set; }
    }

    /// <summary>
    /// Print the current report (false) or all reports (true).
    /// </summary>
    public class PrintEventArgs : RoutedEventArgs
    {
        public PrintEventArgs(bool printAll)
        {
            PrintAll = printAll;
        }

        public bool PrintAll { get; private set; }
    }

    /// <summary>
    /// The ring or node alias check box changed.
    /// </summary>
    public class AliasVisibilityEventArgs : RoutedEventArgs
    {
        public AliasVisibilityEventArgs(bool isChecked)
        {
            IsChecked = isChecked;
        }

        public bool IsChecked { get; private set; }
    }

    /// <summary>
    /// The text of an input box (the View tab's filter) changed.
    /// </summary>
    public class InputTextChangedEventArgs : RoutedEventArgs
    {
        public InputTextChangedEventArgs(string inputText)
        {
            InputText = inputText;
        }

        public string InputText { get; private set; }
    }
}
