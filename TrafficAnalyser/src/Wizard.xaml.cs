/*
 * Collects report parameters for a ReportAnalyserBase in a cascade: choosing rings fills the node
 * list from the first chosen ring, choosing nodes fills a single-choice list of unit or port types
 * for those nodes, and the Generate button is enabled once the last list the analyser asks for has
 * a selection. Each selection handler rebuilds one m_Selected list from its selector and resets
 * the selectors below it. The analyser's Show flags decide which lists are visible and which
 * collected values GetParameters turns into Parameter objects. The button handlers record the
 * outcome in m_Success, which Window_Closing copies into DialogResult.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows;
using System.Windows.Controls;

using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;

namespace TrafficAnalyser
{
    public partial class Wizard
    {
        private readonly ReportAnalyserBase m_ReportAnalyser;
        /// <summary>
        /// Supplied by the caller and only read here, to fill the ring list.
        /// </summary>
        private readonly Dictionary<ulong, Ring> m_Rings;
        /// <summary>
        /// Current selections, cleared and refilled by the selection handlers and read by
        /// GetParameters.
        /// </summary>
        private readonly List<Node> m_SelectedNodes;
        /// <summary>
        /// Keys of the chosen port type entries; m_SelectedUnitTypeIds holds unit type keys instead
        /// when ShowUnitsList is set.
        /// </summary>
        private readonly List<int> m_SelectedPortTypeIds;
        private readonly List<Ring> m_SelectedRings;
        private readonly List<int> m_SelectedUnitTypeIds;
        /// <summary>
        /// Set by the two button handlers; stays false if the window is closed any other way.
        /// </summary>
        private bool m_Success;

        public Wizard()
        {
            try
            {
                InitializeComponent();
                btnGenerateReport.IsEnabled = false;
            }
            catch (System.Exception e)
            {
                System.Windows.MessageBox.Show("Cannot create wizard: " + e.Message);
            }
        }

        public Wizard(Dictionary<ulong, Ring> rings, ReportAnalyserBase reportAnalyser)
        {
            // Failures are shown in a message box rather than thrown, so the constructor always
            // returns a window.
            try
            {
                InitializeComponent();
                // Disabled until a selection handler finds every required list answered.
                btnGenerateReport.IsEnabled = false;
                m_ReportAnalyser = reportAnalyser;
                m_Rings = rings;
                m_SelectedRings = new List<Ring>();
                m_SelectedNodes = new List<Node>();
                m_SelectedUnitTypeIds = new List<int>();
                m_SelectedPortTypeIds = new List<int>();
            }
            catch (System.Exception e)
            {
                System.Windows.MessageBox.Show("Cannot create wizard: " + e.Message);
            }
        }

        private void Window_Loaded(object sender, RoutedEventArgs e)
        {
            try
            {
                btnGenerateReport.IsEnabled = false;

                // The analyser's GenericTitle names the report in both the window title and the
                // heading text.
                Title = string.Format("Report Wizard for {0} report.", m_ReportAnalyser.GenericTitle);
                txtReportName.Text = string.Format("Select the following parameters for {0} report.", m_ReportAnalyser.GenericTitle);

                // Ring and node selectors allow select-all and extended selection only when the
                // analyser allows several rings or nodes.
                selectorRings.AllowAllSelection = m_ReportAnalyser.AllowMultipleRings;

                selectorNodes.AllowAllSelection = m_ReportAnalyser.AllowMultipleNodes;
                // Hidden rather than Collapsed keeps the list's layout space.
                selectorNodes.Visibility = m_ReportAnalyser.ShowNodesList ? Visibility.Visible : Visibility.Hidden;

                // Unit and port types are always chosen one at a time.
                selectorUnitsPorts.AllowAllSelection = false;
                selectorUnitsPorts.Visibility = m_ReportAnalyser.ShowUnitsList || m_ReportAnalyser.ShowPortsList ? Visibility.Visible : Visibility.Hidden;

                // Units take precedence when both flags are set, the same order GetParameters and
                // the selection handlers use.
                if (m_ReportAnalyser.ShowUnitsList)
                {
                    selectorUnitsPorts.Instruction = "Select Unit(s):";
                }
                else if (m_ReportAnalyser.ShowPortsList)
                {
                    selectorUnitsPorts.Instruction = "Select Port(s):";
                }

                // Without ShowRingsList the ring list stays empty, so no ring, node or type can be
                // chosen and Generate stays disabled.
                if (m_ReportAnalyser.ShowRingsList)
                {
                    //populate the rings list
                    selectorRings.ItemsSource = m_Rings.OrderBy(key => key.Value.RingNumber).ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value).Values;
                    // Items are Ring objects, ordered by RingNumber before being copied into a new
                    // dictionary; the list shows RingNumber and uses ID as the selected value.
                    selectorRings.DisplayMemberPath = "RingNumber";
                    selectorRings.SelectedValuePath = "ID";
                }
            }
            catch (System.Exception ex)
            {
                System.Windows.MessageBox.Show("Cannot load wizard: " + ex.Message);
            }
        }

        /// <summary>
        /// Builds one Parameter per selected ring, then per selected node if the node list is
        /// shown, then per selected unit or port type key widened from int to ulong.
        /// </summary>
        public List<Helpers.Parameter> GetParameters()
        {
            List<Helpers.Parameter> ret = new List<Helpers.Parameter>();

            ret.AddRange(m_SelectedRings.Select(ring => new Helpers.Parameter { Type = Helpers.Parameter.ParamType.Ring, Value = ring.ID }));
            
            if(m_ReportAnalyser.ShowNodesList)
                ret.AddRange(m_SelectedNodes.Select(node => new Helpers.Parameter { Type = Helpers.Parameter.ParamType.Node, Value = node.ID }));
            if(m_ReportAnalyser.ShowUnitsList)
                ret.AddRange(m_SelectedUnitTypeIds.Select(itemTypeId => new Helpers.Parameter { Type = Helpers.Parameter.ParamType.UnitType, Value = (ulong)itemTypeId }));
            else if (m_ReportAnalyser.ShowPortsList)
                ret.AddRange(m_SelectedPortTypeIds.Select(itemTypeId => new Helpers.Parameter { Type = Helpers.Parameter.ParamType.PortType, Value = (ulong)itemTypeId }));

            return ret;
        }

        private void BtnCancelClick(object sender, RoutedEventArgs e)
        {
            m_Success = false;
            Close();
        }

        private void BtnGenerateReportClick(object sender, RoutedEventArgs e)
        {
            // m_Success is set before Close because Close raises Closing, where Window_Closing
            // reads it.
            m_Success = true;
            Close();
        }

        private void NodesSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            var selectedItems = selectorNodes.SelectedItems;
            var noneSelected = selectedItems == null || selectedItems.Count < 1;

            // The type list depends on the nodes, so it is emptied and disabled before the new
            // node set is read.
            selectorUnitsPorts.ItemsSource = null;
            selectorUnitsPorts.IsEnabled = false;

            m_SelectedNodes.Clear();
            if (!noneSelected)
            {
                foreach (var obj in selectedItems)
                {
                    m_SelectedNodes.Add((Node)obj);
                }
            }

            // Generate is enabled only when nodes are chosen and no unit or port list follows;
            // e.g. 2 nodes with ShowPortsList set leave it disabled and go on to load port types.
            btnGenerateReport.IsEnabled = !noneSelected && !(m_ReportAnalyser.ShowUnitsList || m_ReportAnalyser.ShowPortsList);

            if (btnGenerateReport.IsEnabled || noneSelected) return;

            // Nodes were listed from m_SelectedRings[0] in RingsSelectionChanged, so that same
            // ring is asked for the types of the chosen node IDs.
            var selectedRing = m_SelectedRings[0];

            Dictionary<int, String> lstUnitPorts = new Dictionary<int, String>();
            // GetUnitTypes also takes the analyser's UnitLevel; both calls return int keys mapped
            // to the strings shown.
            if (m_ReportAnalyser.ShowUnitsList)
                lstUnitPorts = selectedRing.GetUnitTypes(m_SelectedNodes.Select(selectedNode => selectedNode.ID).ToList(), m_ReportAnalyser.UnitLevel);
            else if (m_ReportAnalyser.ShowPortsList)
                lstUnitPorts = selectedRing.GetPortTypes(m_SelectedNodes.Select(selectedNode => selectedNode.ID).ToList());

            // A dictionary as ItemsSource lists KeyValuePair<int, String> entries, hence Value for
            // display, Key for the selected value, and the cast in UnitsPortsSelectionChanged.
            if (lstUnitPorts.Values.Count > 0)
            {
                selectorUnitsPorts.IsEnabled = true;
                selectorUnitsPorts.ItemsSource = lstUnitPorts;
                selectorUnitsPorts.DisplayMemberPath = "Value";
                selectorUnitsPorts.SelectedValuePath = "Key";
            }
            else
            {
                // With no types found, a single -1 entry labelled None available is shown in a
                // disabled selector, so it cannot be chosen and Generate stays off.
                lstUnitPorts.Add(-1, "None available");
                selectorUnitsPorts.ItemsSource = lstUnitPorts;
                selectorUnitsPorts.DisplayMemberPath = "Value";
                selectorUnitsPorts.SelectedValuePath = "Key";
                
                selectorUnitsPorts.IsEnabled = false;
            }
        }

        private void RingsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            System.Collections.IList selectedItems = selectorRings.SelectedItems;
            bool noneSelected = selectedItems == null || selectedItems.Count < 1;

            // Nodes belong to a ring, so the previous ring's nodes are dropped before the new
            // selection is read.
            selectorNodes.ItemsSource = null;

            m_SelectedRings.Clear();
            if (!noneSelected)
            {
                foreach (var obj in selectedItems)
                {
                    m_SelectedRings.Add((Ring)obj);
                }
            }

            // Rings alone complete the selection only when the analyser shows no node list.
            btnGenerateReport.IsEnabled = !m_ReportAnalyser.ShowNodesList && !noneSelected;

            if (btnGenerateReport.IsEnabled || noneSelected) return;

            // With several rings selected, only the first ring's nodes are offered.
            var selectedRing = m_SelectedRings[0];

            selectorNodes.IsEnabled = true;
            // Nodes are ordered by NodeNumber before being copied into a new dictionary whose
            // Values feed the list; the list shows NodeNumber and keys on ID.
            selectorNodes.ItemsSource = selectedRing.Nodes.OrderBy(key => key.Value.NodeNumber).ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value).Values;
            selectorNodes.DisplayMemberPath = "NodeNumber";
            selectorNodes.SelectedValuePath = "ID";
        }

        private void UnitsPortsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // Refills only the list matching the analyser's flags, units first, storing the int
            // key of each selected KeyValuePair entry.
            if (m_ReportAnalyser.ShowUnitsList)
            {
                m_SelectedUnitTypeIds.Clear();
                foreach (var entry in selectorUnitsPorts.SelectedItems)
                {
                    var itemEntry = (KeyValuePair<int, String>)entry;
                    m_SelectedUnitTypeIds.Add(itemEntry.Key);
                }
            }
            else if (m_ReportAnalyser.ShowPortsList)
            {
                m_SelectedPortTypeIds.Clear();
                foreach (var entry in selectorUnitsPorts.SelectedItems)
                {
                    var itemEntry = (KeyValuePair<int, String>)entry;
                    m_SelectedPortTypeIds.Add(itemEntry.Key);
                }
            }

            // Set after each change, so the button follows whether any unit or port type is
            // selected.
            btnGenerateReport.IsEnabled = selectorUnitsPorts.SelectedItems != null && selectorUnitsPorts.SelectedItems.Count > 0;
        }


        private void Window_Closing(object sender, CancelEventArgs e)
        {
            // Runs on every close, including the title-bar button, so DialogResult is true only
            // after the Generate button.
            DialogResult = m_Success;
        }
    }
}
