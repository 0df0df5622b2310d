/*
 * Shows and edits the CBW-Tie rows between a near node and a tie node in a grid. The caller sets
 * CbwTies and the four ring and node numbers, then calls PopulateTieTable, which copies each
 * CbwTieItem into an observable list of CbwTieTableItem bound to the grid. Add, Delete and cell
 * edits change only that local list and enable Apply. Apply, which OK also runs when changes are
 * pending, converts the rows back, stores them in CbwTies and passes them with the node id to
 * OnCbwTiesChanged. The menu commands render the same rows as text for the clipboard, a file or a
 * mail link.
 */
using System;
using System.Collections.Generic;
using System.Collections.ObjectModel;
using System.Diagnostics;
using System.IO;
using System.Linq;
using System.Windows;
using System.Windows.Controls;

using VALREVEX.Service.Structs;

using Forms = System.Windows.Forms;        // To get the SaveFileDialog without conflicting with System.Windows

namespace VALREVEX
{
    /// <summary>
    /// Window to display and edit the CBW-Tie table of a node
    /// </summary>
    public partial class CbwTieTable : Window
    {
        /// <summary>
        /// Be informed CBW Tie Table data has been changed
        /// </summary>
        /// <param name="nodeId">NodeId of the table changed</param>
        /// <param name="cbwTies">New collection of CBW Tie items</param>
        public delegate void CbwTieChangedEventHandler(ulong nodeId, IEnumerable<CbwTieItem> cbwTies);

        /// <summary>
        /// Rows bound to the grid; created once in the constructor and refilled in place, so the
        /// grid keeps the same source object.
        /// </summary>
        readonly ObservableCollection<CbwTieTableItem> m_CbwTieEntries;
        readonly ulong m_NodeId;
        /// <summary>
        /// Set by Add so that LoadingRow marks the new row with an asterisk header; cleared after
        /// every Apply attempt.
        /// </summary>
        bool m_AddingNew;

        /// <summary>
        /// Constructor.
        /// </summary>
        /// <param name="nodeId"></param>
        public CbwTieTable(ulong nodeId)
        {
            InitializeComponent();

            m_NodeId = nodeId;
            m_AddingNew = false;
            m_CbwTieEntries = new ObservableCollection<CbwTieTableItem>();

            // Apply starts disabled and is enabled only by Add, Delete or the start of a cell
            // edit, so OK with no changes raises no event.
            btnApply.IsEnabled = false;
        }

        /// <summary>
        /// Called when the CBW-Tie Table collection has been changed
        /// </summary>
        public event CbwTieChangedEventHandler OnCbwTiesChanged;


        /// <summary>
        /// Collection of CBW-Tie connections
        /// </summary>
        public IEnumerable<CbwTieItem> CbwTies
        {
            // Serves both as the input read by PopulateTieTable and as the output replaced by
            // Apply.
            get;
            set;
        }

        /// <summary>
        /// Node Number of the Near Node
        /// </summary>
        public byte NodeNumNear
        {
            get;
            set;
        }

        /// <summary>
        /// Node Number of the Tie Node
        /// </summary>
        public byte NodeNumTie
        {
            get;
            set;
        }

        /// <summary>
        /// Ring Number of the Near Node
        /// </summary>
        public byte RingNumNear
        {
            get;
            set;
        }

        /// <summary>
        /// Ring Number of the Tie Node
        /// </summary>
        public byte RingNumTie
        {
            get;
            set;
        }

        /// <summary>
        /// Populates the table from a collection of CBW-Tie connections
        /// </summary>
        public void PopulateTieTable()
        {
            try
            {
                // Clearing first means a repeated call replaces the rows rather than appending to
                // them.
                m_CbwTieEntries.Clear();

                // A null CbwTies leaves the grid empty. Stored port numbers are cast straight to
                // CbwPortLetters, and every row takes the window's ring and node numbers rather
                // than values from the item.
                if (CbwTies != null)
                    foreach (var item in CbwTies)
                        m_CbwTieEntries.Add(new CbwTieTableItem(RingNumNear, NodeNumNear, item.SideNear, (CbwPortLetters)item.CbwPortNear,
                                 RingNumTie, NodeNumTie, item.SideTie, (CbwPortLetters)item.CbwPortTie));

                // For example, with near ring 1, near node 2, tie ring 3 and tie node 4 the title
                // ends in "between R1N2 and R3N4".
                Title = string.Format("CBW-Tie Table for a tie connection between R{0}N{1} and R{2}N{3}", RingNumNear, NodeNumNear, RingNumTie, NodeNumTie);

                btnDelete.IsEnabled = (dgCbwTies.SelectedItem != null);
            }
            catch (Exception)
            {
                // Any failure leaves an empty table rather than a partly filled one.
                m_CbwTieEntries.Clear();
            }

            // Bound after the try block so the grid shows the list even when filling it failed.
            dgCbwTies.ItemsSource = m_CbwTieEntries;
            UpdateMenuAvailability();
        }

        #region Private methods

        void UpdateMenuAvailability()
        {
            try
            {
                // Copy, Save and Email are enabled only when the grid has at least one row, and
                // Save and Email follow Copy's state.
                mnuItemCopy.IsEnabled = (dgCbwTies.Items.Count > 0);

                mnuItemSave.IsEnabled = mnuItemCopy.IsEnabled;
                mnuItemEmail.IsEnabled = mnuItemCopy.IsEnabled;
            }
            catch (Exception)
            {
                mnuItemCopy.IsEnabled = false;

                mnuItemSave.IsEnabled = mnuItemCopy.IsEnabled;
                mnuItemEmail.IsEnabled = mnuItemCopy.IsEnabled;
            }
        }

        #endregion Private methods

        #region Event Handlers

        private void btnAdd_Click(object sender, RoutedEventArgs e)
        {
            m_AddingNew = true;

            // A new row carries the window's ring and node numbers and zero-valued side and port
            // enums for the user to edit.
            m_CbwTieEntries.Add(new CbwTieTableItem(RingNumNear, NodeNumNear, default(Sides), default(CbwPortLetters),
                        RingNumTie, NodeNumTie, default(Sides), default(CbwPortLetters)));

            // Selecting the new last row also enables Delete through SelectionChanged.
            dgCbwTies.SelectedItem = m_CbwTieEntries[m_CbwTieEntries.Count - 1];

            btnApply.IsEnabled = true;
            UpdateMenuAvailability();
        }

        // Called from within btnOK_Click
        private void btnApply_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                // With no subscriber, CbwTies is left unchanged, yet Apply is still disabled
                // below.
                if (OnCbwTiesChanged != null)
                {
                    // ToList builds a separate list that later grid edits do not alter; port
                    // letters go back to their integer values, for example A becomes 4.
                    CbwTies = (from item in m_CbwTieEntries
                               select new CbwTieItem()
                               {
                                   SideNear = item.SideNear,
                                   CbwPortNear = (int)item.CbwPortNear,
                                   SideTie = item.SideTie,
                                   CbwPortTie = (int)item.CbwPortTie
                               }).ToList();

                    OnCbwTiesChanged(m_NodeId, CbwTies);
                }

                btnApply.IsEnabled = false;
            }
            catch (Exception ex)
            {
                MessageBox.Show(string.Format("Error applying the changes: {0}", ex.Message), "Error Applying Changes", MessageBoxButton.OK,
                    MessageBoxImage.Hand);

                // Rebuilds the grid from CbwTies, which already holds the new list if only the
                // event handler threw.
                PopulateTieTable();
            }
            finally
            {
                // Cleared in every case so that rows loaded afterwards are not marked as new.
                m_AddingNew = false;
            }

            UpdateMenuAvailability();
        }

        private void btnCancel_Click(object sender, RoutedEventArgs e)
        {
            Close();
        }

        private void btnDelete_Click(object sender, RoutedEventArgs e)
        {
            // Needs a selected row. The selected item itself is removed, and Delete is
            // disabled when nothing is selected.
            m_CbwTieEntries.Remove(dgCbwTies.SelectedItem as CbwTieTableItem);

            // Removal may leave no row selected, so Delete's state is recomputed here.
            btnDelete.IsEnabled = (dgCbwTies.SelectedItem != null);
            btnApply.IsEnabled = true;
            UpdateMenuAvailability();
        }

        private void btnOK_Click(object sender, RoutedEventArgs e)
        {
            // Pending changes are applied first through the same handler, with null sender and
            // arguments, before the window closes.
            if (btnApply.IsEnabled)
                btnApply_Click(null, null);

            Close();
        }

        private void dgCbwTies_BeginningEdit(object sender, DataGridBeginningEditEventArgs e)
        {
            // Starting any cell edit counts as a pending change, even if the value ends up the
            // same.
            btnApply.IsEnabled = true;

            // Not sure why the following line does not work without the explicit cast to a DataTemplate
            e.Row.HeaderTemplate = (DataTemplate)dgCbwTies.FindResource("PencilTemplate");

            e.Row.UpdateLayout();
        }

        private void dgCbwTies_LoadingRow(object sender, DataGridRowEventArgs e)
        {
            // Only rows loaded while m_AddingNew is set get the asterisk header, and RowEditEnding
            // clears either header once editing of the row ends.
            if (m_AddingNew)
            {
                e.Row.HeaderTemplate = (DataTemplate)dgCbwTies.FindResource("AsteriskTemplate");
                e.Row.UpdateLayout();
            }
        }

        private void dgCbwTies_RowEditEnding(object sender, DataGridRowEditEndingEventArgs e)
        {
            e.Row.HeaderTemplate = null;
        }

        private void dgCbwTies_SelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            btnDelete.IsEnabled = (dgCbwTies.SelectedItem != null);
        }

        private void mnuItemCopy_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                string strCbwTies = "----- CBW-Tie Table -----";

                // Each row becomes one line, for example " R:1/N:2/Side:Right/Port:A -
                // R:3/N:4/Side:Left/Port:B", with the enums written by name.
                foreach (CbwTieTableItem item in dgCbwTies.Items)
                    strCbwTies += string.Format(Environment.NewLine + " R:{0}/N:{1}/Side:{2}/Port:{3} - R:{4}/N:{5}/Side:{6}/Port:{7}",
                        item.RingNumNear, item.NodeNumNear, item.SideNear, item.CbwPortNear,
                        item.RingNumTie, item.NodeNumTie, item.SideTie, item.CbwPortTie);

                Clipboard.SetDataObject(strCbwTies);
            }
            catch (Exception ex)
            {
                MessageBox.Show(string.Format("Cannot copy: {0}", ex.Message), "Error Copying", MessageBoxButton.OK, MessageBoxImage.Hand);
            }
        }

        private void mnuItemEmail_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                string strCbwTies = "----- CBW-Tie Table -----";

                // Rows are separated by %0d%0a, the URL-encoded carriage return and line feed,
                // because the text goes into the body of a mailto link.
                foreach (CbwTieTableItem item in dgCbwTies.Items)
                    strCbwTies += string.Format("%0d%0a R:{0}/N:{1}/Side:{2}/Port:{3} - R:{4}/N:{5}/Side:{6}/Port:{7}",
                        item.RingNumNear, item.NodeNumNear, item.SideNear, item.CbwPortNear,
                        item.RingNumTie, item.NodeNumTie, item.SideTie, item.CbwPortTie);

                // Hands the mailto link to the shell, which opens the default mail handler; any
                // failure is reported in the message box below.
                Process.Start("mailto:network.support@mail.example?subject=Traffic Analyzer Status Progress&body=" + strCbwTies);
            }
            catch (Exception ex)
            {
                MessageBox.Show(string.Format("Cannot email: {0}", ex.Message), "Error Emailing", MessageBoxButton.OK, MessageBoxImage.Hand);
            }
        }

        private void mnuItemSave_Click(object sender, RoutedEventArgs e)
        {
            try
            {
                Forms.SaveFileDialog dialog = new Forms.SaveFileDialog();
                dialog.Filter = "Text files (*.txt)|*.txt";

                // Nothing is written if the dialog is cancelled.
                if (dialog.ShowDialog() == Forms.DialogResult.OK)
                {
                    string strCbwTies = "----- CBW-Tie Table -----";

                    foreach (CbwTieTableItem item in dgCbwTies.Items)
                        strCbwTies += string.Format(Environment.NewLine + " R:{0}/N:{1}/Side:{2}/Port:{3} - R:{4}/N:{5}/Side:{6}/Port:{7}",
                            item.RingNumNear, item.NodeNumNear, item.SideNear, item.CbwPortNear,
                            item.RingNumTie, item.NodeNumTie, item.SideTie, item.CbwPortTie);

                    // CreateText creates the file, or overwrites an existing one, and writes UTF-8
                    // text.
                    TextWriter writer = File.CreateText(dialog.FileName);
                    if (writer != null)
                    {
                        writer.WriteLine(strCbwTies);
                        writer.Close();
                    }
                }
            }
            catch (Exception ex)
            {
                MessageBox.Show(string.Format("Cannot save a file: {0}", ex.Message), "Error Saving a File", MessageBoxButton.OK,
                    MessageBoxImage.Hand);
            }
        }

        #endregion Event Handlers
    }
}
