using System;
using System.Linq;
using System.Collections.Generic;
using System.Windows;
using System.Windows.Controls;
using System.ComponentModel;
using TrafficAnalyser.Helpers;
using TrafficAnalyser.ReportBase;
using System.Collections;

namespace TrafficAnalyser
{
    /// <summary>
    /// Implements extended report wizard.
    /// </summary>
    public partial class WizardExtended
    {
        #region Fields
        /// <summary>
        /// Every field is assigned only by the regular constructor. The design-time constructor
        /// leaves them null.
        /// </summary>
        readonly ReportAnalyserBase m_ReportAnalyser;
        readonly Dictionary<UInt64, Ring> m_Rings;
        readonly List<Node> m_SelectedNodes;
        readonly List<int> m_SelectedPortTypeIds;
        readonly List<Ring> m_SelectedRings;
        readonly List<int> m_SelectedUnitTypeIds;
        readonly List<int> m_SelectedSides;
        readonly List<int> m_SelectedTrafficTypes;
        readonly List<int> m_SelectedStses;
        readonly List<int> m_SelectedVts;
        readonly List<int> m_SelectedDs0s;

        // determine if report should proceed to generating report
        private bool m_Success;
        #endregion

        #region Constructor
        // no parameters constructor for design
        public WizardExtended()
        {
            // A failure here only shows a message, and the window object is still returned to the
            // caller.
            try
            {
                this.InitializeComponent();

                // no selected rings
                btnGenerateReport.IsEnabled = false;
            }
            catch (Exception exc)
            {
                // cannot create
                MessageBox.Show("Cannot create wizard: " + exc.Message);
            }
        }

        // regular constructor
        public WizardExtended(Dictionary<UInt64, Ring> rings, ReportAnalyserBase reportAnalyser)
        {
            // If InitializeComponent throws, the lists below remain null, and the handlers that
            // use them would then fail.
            try
            {
                // initialize all components first
                this.InitializeComponent();

                // no selected rings
                btnGenerateReport.IsEnabled = false;

                // store
                m_ReportAnalyser = reportAnalyser;
                // The dictionary is stored by reference, not copied, so the caller's ring set is
                // what gets listed.
                m_Rings = rings;
                m_SelectedRings = new List<Ring>();
                m_SelectedNodes = new List<Node>();
                m_SelectedUnitTypeIds = new List<int>();
                m_SelectedPortTypeIds = new List<int>();
                m_SelectedSides = new List<int>();
                m_SelectedTrafficTypes = new List<int>();
                m_SelectedStses = new List<int>();
                m_SelectedVts = new List<int>();
                m_SelectedDs0s = new List<int>();
            }
            catch (Exception e)
            {
                // cannot create
                MessageBox.Show("Cannot create wizard: " + e.Message);
            }
        }
        #endregion

        #region Methods
        /// <summary>
        /// Initialize texts and selectors when the window is loaded.
        /// </summary>
        private void Window_Loaded(object sender, RoutedEventArgs e)
        {
            try
            {
                // no selected rings
                btnGenerateReport.IsEnabled = false;

                // set texts
                this.Title = string.Format("Report Wizard for {0} report.", m_ReportAnalyser.GenericTitle);
                // m_ReportAnalyser is null under the design-time constructor. The catch below
                // turns that case into a message.
                txtReportName.Text = string.Format("Select the following parameters for {0} report.", m_ReportAnalyser.GenericTitle);

                // set selectors properties
                selectorRings.AllowAllSelection = m_ReportAnalyser.AllowMultipleRings;
                selectorNodes.AllowAllSelection = m_ReportAnalyser.AllowMultipleNodes;
                // Hidden rather than Collapsed, so the horizontal layout keeps the same slot for
                // each selector.
                selectorNodes.Visibility = m_ReportAnalyser.ShowNodesList ? Visibility.Visible : Visibility.Hidden;
                // sides, traffic types and sts can always all be selected
                selectorSides.AllowAllSelection = true;
                // Visibility also controls whether this step gates the generate button and whether
                // GetParameters includes its values.
                selectorSides.Visibility = m_ReportAnalyser.ShowSidesList ? Visibility.Visible : Visibility.Hidden;
                selectorTrafficTypes.AllowAllSelection = true;
                selectorTrafficTypes.Visibility = m_ReportAnalyser.ShowTrafficTypesList ? Visibility.Visible : Visibility.Hidden;
                selectorSts.AllowAllSelection = true;
                selectorSts.Visibility = m_ReportAnalyser.ShowStsList ? Visibility.Visible : Visibility.Hidden;
                selectorLineVt.AllowAllSelection = true;
                selectorLineVt.Visibility = m_ReportAnalyser.ShowLineVtList ? Visibility.Visible : Visibility.Hidden;
                selectorDS0.AllowAllSelection = true;
                selectorDS0.Visibility = m_ReportAnalyser.ShowLineDs0List ? Visibility.Visible : Visibility.Hidden;

                // check all rings
                if (m_ReportAnalyser.ShowRingsList)
                {
                    // load and sort rings
                    selectorRings.ItemsSource = m_Rings.OrderBy(key => key.Value.RingNumber)
                        .ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value)
                        .Values;

                    // set properties
                    selectorRings.DisplayMemberPath = "RingNumber";
                    // Items are Ring objects whose ID is later sent as the Ring parameter value in
                    // GetParameters.
                    selectorRings.SelectedValuePath = "ID";
                }
            }
            catch (Exception exc)
            {
                // error during initialization
                MessageBox.Show("Cannot load wizard: " + exc.Message);
            }
        }

        /// <summary>
        /// Get parameters as list of defined type.
        /// </summary>
        public List<Parameter> GetParameters()
        {
            // create list of parameters
            List<Parameter> parameters = new List<Parameter>();
            
            // convert to list of parameters
            parameters.AddRange(from ring in m_SelectedRings
                                select new Parameter
                                {
                                    // Rings are always emitted, with no Show flag check, unlike
                                    // every other parameter type.
                                    Type = Parameter.ParamType.Ring,
                                    Value = ring.ID
                                });

            // convert nodes to a list of parameters, if needed
            if (m_ReportAnalyser.ShowNodesList)
            {
                // Nodes stay in m_SelectedNodes even when hidden, so the flag has to decide
                // inclusion here.
                parameters.AddRange(from node in m_SelectedNodes
                                    select new Parameter
                                    {
                                        Type = Parameter.ParamType.Node,
                                        Value = node.ID
                                    });
            }

            // convert unit types
            AddParameters(ref parameters, Parameter.ParamType.NodeUnit, m_SelectedUnitTypeIds,
                m_ReportAnalyser.ShowUnitsList);

            // convert port types
            AddParameters(ref parameters, Parameter.ParamType.NodePortType, m_SelectedPortTypeIds,
                m_ReportAnalyser.ShowPortsList);

            // convert sides to a list of parameters, if needed
            AddParameters(ref parameters, Parameter.ParamType.Side, m_SelectedSides,
                m_ReportAnalyser.ShowSidesList);

            // convert traffictypes to a list of parameters, if needed
            AddParameters(ref parameters, Parameter.ParamType.TrafficType, m_SelectedTrafficTypes,
                m_ReportAnalyser.ShowTrafficTypesList);

            // convert selected STs to a list of parameters, if needed
            AddParameters(ref parameters, Parameter.ParamType.Sts, m_SelectedStses,
                m_ReportAnalyser.ShowStsList);

            // convert selected Vts to a list of parameters, if needed
            AddParameters(ref parameters, Parameter.ParamType.Vt, m_SelectedVts,
                m_ReportAnalyser.ShowLineVtList);

            // convert selected ds0s to a list of parameters, if needed
            AddParameters(ref parameters, Parameter.ParamType.LineDs0, m_SelectedDs0s,
                m_ReportAnalyser.ShowLineDs0List);

            // return generated list
            return parameters;
        }

        /// <summary>
        /// Add parameters conditionally.
        /// </summary>
        private void AddParameters(ref List<Parameter> parameters, Parameter.ParamType paramType, List<int> selectedParams, bool condition)
        {
            // When the analyser hides a list, its stored selections are left out of the result
            // even if the list still holds them.
            if (condition)
            {
                parameters.AddRange(from item in selectedParams
                                    select new Parameter
                                    {
                                        Type = paramType,
                                        Value = (UInt64)item
                                    });
            }
        }
        #endregion

        #region Events Handlers
        /// <summary>
        /// Handles 'Cancel' button event.
        /// </summary>
        private void btnCancel_Click(object sender, RoutedEventArgs e)
        {
            // set that it should not continue
            this.m_Success = false;
            // Close raises Window_Closing, which turns m_Success into DialogResult. It must
            // therefore be set before Close.
            this.Close();
        }

        /// <summary>
        /// Handles 'Generate Report' button event.
        /// </summary>
        private void btnGenerateReport_Click(object sender, RoutedEventArgs e)
        {
            // set that it should continue
            this.m_Success = true;
            // Same ordering as Cancel: the flag is set first, then Close passes it on as
            // DialogResult.
            this.Close();
        }

        /// <summary>
        /// When nodes selection is changed, update state of sides selector and
        /// generate button.
        /// </summary>
        private void NodesSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // store items
            IList items = selectorNodes.SelectedItems;
            // A null or empty selection both count as nothing selected.
            bool noSelectedItems = items == null || items.Count < 1;

            // reset current dependent selections
            selectorSides.ItemsSource = null;
            // Clearing the next list before reading the new selection keeps a downstream choice
            // from surviving a change made upstream.
            selectorSides.IsEnabled = false;
            m_SelectedNodes.Clear();

            // get all selected items
            if (!noSelectedItems)
            {
                foreach (Node node in items)
                {
                    m_SelectedNodes.Add(node);
                }
            }

            // enable report generate button
            btnGenerateReport.IsEnabled = !noSelectedItems && !m_ReportAnalyser.ShowSidesList;

            // if we should not continue
            if (btnGenerateReport.IsEnabled || noSelectedItems)
            {
                return;
            }

            // only one ring is allowed
            Ring selectedRing = m_SelectedRings[0];

            // load sides
            List<Sides> sides = new List<Sides>();
            if (m_ReportAnalyser.ShowSidesList)
            {
                // When the sides list is hidden, sides stays empty and the sides selector is left
                // disabled.
                sides = selectedRing.GetSides();
            }

            // set sides items source if any
            if (sides.Count > 0)
            {
                // Enabled only when the ring reports at least one side, so an empty ring leaves
                // the step locked.
                selectorSides.IsEnabled = true;
                selectorSides.ItemsSource = sides;
            }
        }

        /// <summary>
        /// When ring is selected, update nodes list.
        /// </summary>
        private void RingsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // store items
            IList items = selectorRings.SelectedItems;
            // A null or empty selection both count as nothing selected.
            bool noSelectedItems = items == null || items.Count < 1;

            // reset current dependant selections
            selectorNodes.ItemsSource = null;
            // The nodes source is dropped before the rings are re-read, so old nodes never stay
            // visible for a new ring.
            m_SelectedRings.Clear();

            // get all selected items
            if (!noSelectedItems)
            {
                foreach (Ring ring in items)
                {
                    m_SelectedRings.Add(ring);
                }
            }

            // enable report generate button
            btnGenerateReport.IsEnabled = !m_ReportAnalyser.ShowNodesList && !noSelectedItems;

            // if we should not continue
            if (btnGenerateReport.IsEnabled || noSelectedItems)
            {
                // Reaching the lines below needs at least one ring and a visible nodes list, so
                // index 0 is valid.
                return;
            }

            // only one ring is allowed
            Ring selectedRing = m_SelectedRings[0];

            // load and sort nodes
            selectorNodes.IsEnabled = true;
            // Sorted by NodeNumber for display. ToDictionary cannot meet duplicate keys here
            // because they come from an existing dictionary.
            selectorNodes.ItemsSource = selectedRing.Nodes.OrderBy(key => key.Value.NodeNumber)
                .ToDictionary(keyValuePair => keyValuePair.Key, keyValuePair => keyValuePair.Value)
                .Values;

            // set properties
            selectorNodes.DisplayMemberPath = "NodeNumber";
            // Node ID here matches the value GetParameters emits for Node parameters.
            selectorNodes.SelectedValuePath = "ID";
        }

        /// <summary>
        /// When window is going to close, tell the main window whether Generate Report was chosen (DialogResult).
        /// </summary>
        private void Window_Closing(object sender, CancelEventArgs e)
        {
            // provide result
            this.DialogResult = m_Success;
        }

        /// <summary>
        /// Update traffic types selector on side selection change.
        /// </summary>
        private void SidesSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // store items
            IList items = selectorSides.SelectedItems;
            bool noSelectedItems = items == null || items.Count < 1;

            // reset current dependent selections
            selectorTrafficTypes.ItemsSource = null;
            selectorTrafficTypes.IsEnabled = false;
            m_SelectedSides.Clear();

            // get all selected items
            if (!noSelectedItems)
            {
                // Items in the sides list are enumerated as ints, so each selected side adds its
                // int value as an id.
                foreach (int sideId in items)
                {
                    m_SelectedSides.Add(sideId);
                }
            }

            // enable report generate button
            btnGenerateReport.IsEnabled = !noSelectedItems && !m_ReportAnalyser.ShowTrafficTypesList;

            // if we should not continue
            if (btnGenerateReport.IsEnabled || noSelectedItems)
            {
                return;
            }

            // only one ring is allowed
            Ring selectedRing = m_SelectedRings[0];

            // load traffic types
            Dictionary<int, string> trafficTypes = new Dictionary<int, string>();
            if (m_ReportAnalyser.ShowTrafficTypesList)
            {
                // An empty dictionary stays in place when the list is hidden, which leads to the
                // "None available" branch.
                trafficTypes = selectedRing.GetTrafficTypes();
            }

            // set traffic types items source if any
            if (trafficTypes.Values.Count > 0)
            {
                selectorTrafficTypes.IsEnabled = true;
                selectorTrafficTypes.ItemsSource = trafficTypes;

                // set properties
                selectorTrafficTypes.DisplayMemberPath = "Value";
                selectorTrafficTypes.SelectedValuePath = "Key";
            }
            else
            {
                // none are available
                trafficTypes.Add(-1, "None available");
                selectorTrafficTypes.ItemsSource = trafficTypes;

                // set properties
                selectorTrafficTypes.DisplayMemberPath = "Value";
                selectorTrafficTypes.SelectedValuePath = "Key";
                selectorTrafficTypes.IsEnabled = false;
            }
        }

        /// <summary>
        /// Update STS selector on traffic type selection change.
        /// </summary>
        private void TrafficTypeSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // store items
            IList items = selectorTrafficTypes.SelectedItems;
            bool noSelectedItems = items == null || items.Count < 1;

            // reset current dependent selections
            selectorSts.ItemsSource = null;
            selectorSts.IsEnabled = false;
            m_SelectedTrafficTypes.Clear();

            // get all selected items
            if (!noSelectedItems)
            {
                // parse items
                foreach (KeyValuePair<int, string> pair in items)
                {
                    // Items in the traffic type list are dictionary pairs, so only the key is
                    // stored as the type id.
                    m_SelectedTrafficTypes.Add(pair.Key);
                }
            }

            // if none are selected or it is not in the list
            if (noSelectedItems)
            {
                // disable generate report, can't do anything
                btnGenerateReport.IsEnabled = false;
                // With nothing selected, the STS list was already cleared above, so returning
                // leaves no stale STS items behind.
                return;
            }

            // determine availability of generate report button
            btnGenerateReport.IsEnabled = items.Count > 1 || !m_ReportAnalyser.ShowStsList;

            // if we should not continue
            if (btnGenerateReport.IsEnabled)
            {
                return;
            }

            // only one ring is allowed
            Ring selectedRing = m_SelectedRings[0];

            // load stses
            Dictionary<int, string> stses = new Dictionary<int, string>();
            if (m_ReportAnalyser.ShowStsList)
            {
                // This is reached only when exactly one traffic type is selected, so index 0 is
                // that single choice.
                stses = selectedRing.GetStsForTrafficType((TrafficTypes)m_SelectedTrafficTypes[0]);
            }

            // set stses items source if any
            if (stses.Values.Count > 0)
            {
                selectorSts.IsEnabled = true;
                selectorSts.ItemsSource = stses;

                // set properties
                selectorSts.DisplayMemberPath = "Value";
                selectorSts.SelectedValuePath = "Key";
            }
            else
            {
                // none are available
                stses.Add(-1, "None available");
                selectorSts.ItemsSource = stses;

                // set properties
                selectorSts.DisplayMemberPath = "Value";
                selectorSts.SelectedValuePath = "Key";
                selectorSts.IsEnabled = false;
            }
        }

        /// <summary>
        /// Update STS selection.
        /// </summary>
        private void StsSelectionChanged(object sender, SelectionChangedEventArgs e)
        {
            // store items
            IList items = selectorSts.SelectedItems;
            m_SelectedStses.Clear();

            // get all selected items
            if (items != null)
            {
                foreach (KeyValuePair<int, string> pair in items)
                {
                    m_SelectedStses.Add(pair.Key);
                }
            }

            // enable report generate button
            btnGenerateReport.IsEnabled = m_SelectedStses.Count > 0;
        }

        /// <summary>
        /// Update VTs selection.
        /// </summary>
        private void VtSelectionChanged(object sender, SelectionChangedEventArgs e)
        {

        }

        /// <summary>
        /// Update DS0s selection.
        /// </summary>
        private void Ds0SelectionChanged(object sender, SelectionChangedEventArgs e)
        {

        }
        #endregion
    }
}
