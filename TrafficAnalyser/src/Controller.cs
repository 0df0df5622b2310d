/*
 * Holds the ring inventory loaded from XML files and turns ribbon actions into dialogs and
 * reports. LoadInventory reads each selected file through LoadManager and merges the result into
 * the shared m_Rings dictionary via AddData, asking the user when a key is already present.
 * CreateReport passes that same dictionary to a wizard and to the report analyser carried by the
 * clicked button, then wraps the analyser's output in a ReportViewDocument. The static Export and
 * Print methods work only on documents already open in the given DockManager and keep no state.
 * Until LoadInventory succeeds, m_Rings is empty and CreateReport hands that empty dictionary on.
 */
using TrafficAnalyser.ReportBase;
using System.Windows.Controls.Ribbon;
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows;
using System.Windows.Input;
using System.Windows.Controls;
using System.Windows.Forms;
using System.Printing;
using System.IO;
using TrafficAnalyser.Helpers;

namespace TrafficAnalyser
{
    public class Controller
    {
        /// <summary>
        /// Used only to switch the window cursor to wait while inventory files load.
        /// </summary>
        readonly System.Windows.Window m_Parent;
        /// <summary>
        /// Ring inventory keyed by the ulong keys LoadManager returns and shared by every report;
        /// it is not readonly because AddData may replace it with the first loaded dictionary.
        /// </summary>
        Dictionary<ulong, Ring> m_Rings;

        public Controller(System.Windows.Window parent)
        {
            m_Rings = new Dictionary<ulong, Ring>();
            m_Parent = parent;
        }

        #region Static Methods
        /// <summary>
        /// Collects grid-based report documents into ExportItem entries, each holding the report
        /// title and its grid, and passes them to ExportManager in one call. Any exception from
        /// collecting or exporting shows the same message as an empty selection.
        /// </summary>
        public static void Export(ExportEventArgs e, DockManager reportsManager)
        {
            try
            {
                // Cancel ends the export with no message. Only grid reports (Grid and NodeDetails) are collected below,
                // in both the single and the all-reports mode.
                DialogResult dlgResult = System.Windows.Forms.MessageBox.Show("Note: Only grid-based reports will be exported to Excel. Pie Charts are not exported.", "Note", MessageBoxButtons.OKCancel, MessageBoxIcon.Information);

                if (dlgResult == DialogResult.OK)
                {
                    List<ExportItem> items = new List<ExportItem>();

                    if (e.ExportAll)
                    {
                        // Each open document is cast, null and pie chart documents are dropped,
                        // and the rest become items in document order.
                        items.AddRange(reportsManager.Documents.Select(t => (ReportViewDocument)t).Where(report => report != null && report.ReportType != ReportAnalyserBase.ReportTypes.PieChart).Select(report => new ExportItem(report.ReportTitle) { Grid = report.Grid }));
                    }
                    else
                    {
                        ReportViewDocument activeReport = (ReportViewDocument)reportsManager.ActiveDocument;

                        if (activeReport != null && activeReport.ReportType != ReportAnalyserBase.ReportTypes.PieChart)
                            items.Add(new ExportItem(activeReport.ReportTitle) { Grid = activeReport.Grid });
                    }

                    // The list is empty when the active document is null or a pie chart, or when
                    // every open document is a pie chart.
                    if (items.Count > 0)
                        ExportManager.ExportToExcel(items);
                    else
                        System.Windows.Forms.MessageBox.Show("No data available for export", "Error exporting");
                }
            }
            catch(Exception)
            {
                System.Windows.Forms.MessageBox.Show("No data available for export", "Error exporting");
            }
        }

        /// <summary>
        /// Prints only after the user confirms the print dialog; a cancelled dialog does nothing,
        /// and any exception is shown with its message.
        /// </summary>
        public static void Print(PrintEventArgs e, DockManager reportsManager)
        {
            try
            {
                System.Windows.Controls.PrintDialog dialog = new System.Windows.Controls.PrintDialog();
                
                if (dialog.ShowDialog().Value)
                {
                    List<PrintItem> printItems = new List<PrintItem>();

                    if (e.PrintAll)
                    {
                        foreach (AvalonDock.DocumentContent content in reportsManager.Documents)
                        {
                            ReportViewDocument doc = content as ReportViewDocument;
                            // Pie charts are marked as a visual and every other report type as a
                            // table; both the grid and the pie chart visual are attached to each
                            // item.
                            printItems.Add(new PrintItem(doc.ReportType != ReportAnalyserBase.ReportTypes.PieChart ? PrintItem.PrintTypes.Table : PrintItem.PrintTypes.Visual, doc.Title) { GridData = doc.Grid, VisualData = doc.PieChartVisual });
                        }
                    }
                    else
                    {
                        ReportViewDocument report = (ReportViewDocument)reportsManager.ActiveDocument;

                        if (report != null)
                            printItems.Add(new PrintItem(report.ReportType != ReportAnalyserBase.ReportTypes.PieChart ? PrintItem.PrintTypes.Table : PrintItem.PrintTypes.Visual, report.Title) { GridData = report.Grid, VisualData = report.PieChartVisual });
                    }

                    if (printItems.Count > 0)
                    {
                        // The ticket is set to landscape before printing, and the paginator takes
                        // the dialog's printable width and height as its page size.
                        dialog.PrintTicket.PageOrientation = PageOrientation.Landscape;
                        ReportPaginator paginator = new ReportPaginator(printItems, new Size(dialog.PrintableAreaWidth, dialog.PrintableAreaHeight));

                        dialog.PrintDocument(paginator, "Traffic Analyzer Reports");
                    }
                    else
                        System.Windows.Forms.MessageBox.Show("No data available for printing", "Error printing");
                }
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Error printing: {0}", ex.Message), "Error printing");
            }
        }
        #endregion

        /// <summary>
        /// Returns a new document for the clicked ribbon button, or null when the source is not a
        /// RibbonButton whose Tag is a ReportAnalyserBase, when the wizard is cancelled, or when an
        /// exception occurs, which is shown in a message box.
        /// </summary>
        public ReportViewDocument CreateReport(object sender, RoutedEventArgs e)
        {
            try
            {
                RibbonButton button = e.OriginalSource as RibbonButton;
                // Buttons using the same CreateReport method pass their report analyser as Tag
                if (button != null && button.Tag != null)
                {
                    ReportAnalyserBase reporter = button.Tag as ReportAnalyserBase;

                    if (reporter != null)
                    {
                        bool? dialogResult = null;

                        // When ShowExtendedWizard is true no wizard runs and dialogResult stays
                        // null, so the check below fails and null is returned.
                        if (!reporter.ShowExtendedWizard)
                        {
                            Wizard frmWizard = new Wizard(m_Rings, reporter);
                            dialogResult = frmWizard.ShowDialog();

                            // The analyser computes from the whole shared ring dictionary plus the
                            // wizard's parameters, and the document is then built from its title,
                            // columns and data items.
                            if (dialogResult.HasValue && dialogResult.Value)
                                reporter.Calculate(m_Rings, frmWizard.GetParameters());
                        }

                        if (dialogResult.HasValue && dialogResult.Value)
                            return new ReportViewDocument(reporter.ReportType, reporter.GetReportTitle(), reporter.Category.ToString(), reporter.Name)
                            { RingAlias = reporter.RingAlias, ReportColumns = reporter.GetColumns(), ReportData = reporter.GetDataItems() };
                    }
                }
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Error: {0}", ex.Message));
            }

            return null;
        }

        /// <summary>
        /// Returns true only when the file dialog was confirmed and every selected file loaded; a
        /// cancelled dialog or any error returns false.
        /// </summary>
        public bool LoadInventory()
        {
            bool dataLoaded = false;

            try
            {
                System.Windows.Forms.OpenFileDialog opnFileDialog = new System.Windows.Forms.OpenFileDialog();
                opnFileDialog.Filter = "Traffic Inventory (*.xml)|*.xml";
                opnFileDialog.Multiselect = true;
                opnFileDialog.Title = "Inventory File Browser";

                DialogResult result = opnFileDialog.ShowDialog();

                if (result == DialogResult.OK)
                {
                    m_Parent.Cursor = System.Windows.Input.Cursors.Wait;

                    // Files are merged in selection order; when one fails, files merged before it
                    // stay in m_Rings, later ones are skipped, and the finally block still
                    // restores the arrow cursor.
                    foreach (string filePath in opnFileDialog.FileNames)
                    {
                        try
                        {
                            Dictionary<ulong, Ring> records = LoadManager.LoadInventory(filePath);

                            // A null result from LoadManager is treated like an incompatible file
                            // and reported by the catch below.
                            if (records == null)
                            {
                                throw new InvalidDataException();
                            }

                            AddData(records);
                        }
                        catch (InvalidDataException)
                        {
                            string message = string.Format("Invalid version of the input file {0}. The version of VistaNET used to compile input inventory file is not compatible with this program's version. ", filePath);
                            System.Windows.Forms.MessageBox.Show(message, "Invalid File Version", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error);
                            return false;
                        }
                    }

                    // The summary lists every ring now held, not only those from this load,
                    // ordered by RingNumber and skipping null entries.
                    string summary = "Inventory Loaded. The following Rings are available: ";

                    foreach (KeyValuePair<ulong, Ring> ring in m_Rings.OrderBy(key => key.Value.RingNumber))
                    {
                        if (ring.Value != null)
                            summary += string.Format("\n - Ring {0}", ring.Value.RingNumber);
                    }

                    dataLoaded = true;
                    System.Windows.Forms.MessageBox.Show(summary, "Traffic Analyser", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information);
                }
            }
            catch (System.InvalidOperationException ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Error: {0}", ex.Message));
            }
            catch (InvalidDataException)
            {
                System.Windows.Forms.MessageBox.Show("Invalid version of the input file. The version of VistaNET used to compile input inventory file is not compatible with this program's version. ", "Invalid File Version", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning);
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("{0}: {1}", ex.Source, ex.Message));
            }
            finally
            {
                m_Parent.Cursor = System.Windows.Input.Cursors.Arrow;
            }

            return dataLoaded;
        }

        /// <summary>
        /// Merges loaded rings into m_Rings; with nothing loaded yet, the incoming dictionary
        /// itself becomes m_Rings rather than being copied entry by entry.
        /// </summary>
        private void AddData(Dictionary<ulong, Ring> rings)
        {
            if (rings == null)
                return;

            if (m_Rings.Count == 0)
                m_Rings = rings;
            else
            {
                foreach (KeyValuePair<ulong, Ring> ring in rings)
                {
                    // For a key already present, LastUpdated decides the prompt: a stored ring
                    // that is older (CompareTo below 0) leads to an offer of the newer one, and a
                    // stored ring that is newer (above 0) leads to an offer of the older one.
                    if (m_Rings.ContainsKey(ring.Key))
                    {
                        Ring oldValue = null;
                        m_Rings.TryGetValue(ring.Key, out oldValue);

                        Ring newValue = ring.Value;

                        int dateResult = oldValue.LastUpdated.CompareTo(newValue.LastUpdated);
                        // Defaulting to No means equal LastUpdated values keep the stored ring
                        // without asking.
                        MessageBoxResult result = MessageBoxResult.No;

                        if (dateResult < 0)
                        {
                            result = System.Windows.MessageBox.Show(string.Format("You are trying to load inventory for Ring #{0}. Previously loaded inventory already includes an OLDER version of this ring's inventory. Would you like to replace an older version (YES - load the most recent inventory for this ring. NO - discard the new inventory and keep previously loaded)? ", oldValue.RingNumber), 
                                string.Format("Duplicate inventory for Ring #{0}", oldValue.RingNumber), MessageBoxButton.YesNo, MessageBoxImage.Question);
                        }
                        else if (dateResult > 0)
                        {
                            result = System.Windows.MessageBox.Show(string.Format("You are trying to load inventory for Ring #{0}. Previously loaded inventory includes a NEWER version of this ring's inventory. Would you like to replace with older version (YES - load the older inventory for this ring. NO - discard the old inventory and keep most recent loaded)? ", oldValue.RingNumber),
                                string.Format("Duplicate inventory for Ring #{0}", oldValue.RingNumber), MessageBoxButton.YesNo, MessageBoxImage.Question);
                        }
                        
                        // For example, with the stored ring updated on day 1 and the new one on
                        // day 3, CompareTo is negative, the first prompt appears, and Yes stores
                        // the day 3 ring while No keeps the day 1 ring.
                        if (result == MessageBoxResult.Yes)
                            m_Rings[ring.Key] = newValue;
                    }
                    else
                        m_Rings.Add(ring.Key, ring.Value);
                }
            }
        }
    }
}
