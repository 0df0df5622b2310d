/*
 * Fills a WPF grid with configuration-history rows. The rows are either three fixed sample rows or
 * records read column by column from a two-dimensional array, each converted into a
 * ConfigHistoryEntry.
 */
using System;
using System.CodeDom.Compiler;
using System.Collections.Generic;
using System.Windows;
using System.Windows.Controls;
using System.Windows.Markup;

namespace VALREVEX
{
    /// <summary>
    /// Interaction logic for ConfHist.xaml
    /// </summary>
    public partial class ConfHist : System.Windows.Controls.UserControl
    {
        public ConfHist()
        {
            InitializeComponent();
        }

        /// <summary>
        /// Shows three fixed sample rows dated today, replacing any previous rows.
        /// </summary>
        public void RefreshView()
        {
            List<ConfigHistoryEntry> Arr = new List<ConfigHistoryEntry>();
            Arr.Add(new ConfigHistoryEntry {  Time = DateTime.Today, Path = "R/N/U", Unit = "SERVICE", Datapoint = "Base: Node [0]", Value = "4", User = "administrator", LocNMS = "NMS", Result = "Sucess" });
            Arr.Add(new ConfigHistoryEntry { Time = DateTime.Today, Path = "R/N/U/L", Unit = "DTT", Datapoint = "Base: Node [0]", Value = "4", User = "administrator", LocNMS = "NMS", Result = "Sucess" });
            Arr.Add(new ConfigHistoryEntry { Time = DateTime.Today, Path = "R/N/U/R", Unit = "CIO", Datapoint = "Base: Node [0]", Value = "4", User = "administrator", LocNMS = "NMS", Result = "Sucess" });
  
            dataGrid1.ItemsSource = Arr;
        }

        public void RefreshView(Array Source, bool TimeOnly)
        {
            List<ConfigHistoryEntry> Arr = new List<ConfigHistoryEntry>();
            int i32ReturnValue = -1;
            // The second dimension indexes records and the first indexes fields 0–9; any field
            // whose runtime type does not match its cast throws.
            for (int i = Source.GetLowerBound(1); i <= Source.GetUpperBound(1); ++i)
            {
					#region get real i32ReturnValue
					// Field 9 holds the result code: 0 shows "Success", and any other value shows
					// as hexadecimal, e.g. 255 gives "Fail: FF".
					i32ReturnValue = (int) Source.GetValue(9, i);
					#endregion
					Arr.Add(new ConfigHistoryEntry {
						Time = ((DateTime) Source.GetValue(0, i)).ToLocalTime(),
						Path = Convert.ToString(Source.GetValue(3, i)),
						Unit = Convert.ToString(Source.GetValue(4, i)),
						Datapoint = string.Format("{0}: {1} [{2}]",
						Convert.ToString(Source.GetValue(5, i)), // Name
						Convert.ToString(Source.GetValue(6, i)), // DataType
						Convert.ToString(Source.GetValue(7, i))), // DataAddr
						Value = Convert.ToString(Source.GetValue(8, i)),
						User = Convert.ToString(Source.GetValue(1, i)),
						LocNMS = (bool) Source.GetValue(2, i) ? "Local" : "NMS",
						Result = (i32ReturnValue == 0 ? "Success" : string.Format("Fail: {0}", i32ReturnValue.ToString("X"))),
					});
				}

            dataGrid1.ItemsSource = Arr;
        }
    }

    /// <summary>
    /// Row type for dataGrid1. Each property holds display text, apart from Time, which is already
    /// converted to local time.
    /// </summary>
    internal class ConfigHistoryEntry
    {
        public DateTime Time { get; set; }
        public string Path { get; set; }
        public string Unit { get; set; }
        public string Datapoint { get; set; }
        public string Value { get; set; }
        public string User { get; set; }
        public string LocNMS { get; set; }
        public string Result { get; set; }
    }
}
