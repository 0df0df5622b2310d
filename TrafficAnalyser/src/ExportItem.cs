/*
 * Groups a WPF DataGrid, a title and a rectangular object array as one export entry.
 */
using System.Windows.Controls;

namespace TrafficAnalyser
{
    public class ExportItem
    {
        public ExportItem(string title)
        {
            Title = title;
        }

        public DataGrid Grid { get; set; }

        /// <summary>
        /// Only the constructor assigns this, so the title stays fixed once the item exists.
        /// </summary>
        public string Title { get; private set; }

        public object[,] PreparedData { get; set; }
    }
}
