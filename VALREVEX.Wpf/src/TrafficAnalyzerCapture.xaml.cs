/*
 * Captures inventory and traffic analyzer data for chosen rings and nodes, writing one XML file
 * per ring, one .vux text file per unit and a run log, while listing progress in the window.
 * Assigning H7System builds the ring list (SONET rings with an All entry first, then T1 rings) and
 * the node-row source; selecting rings filters the node list, and selecting nodes refreshes the
 * license counts. Start passes the selected rings to a BackgroundWorker, whose DoWork walks
 * CaptureInventory, GetRingData, GetNodeData and GetUnitForNode and reports through
 * UpdateProgress. The output flags, base path and selected-node list are set on the UI thread
 * before the worker starts and are read during the run. Window placement and the TA destination
 * folder are kept under a current-user registry key.
 */
using System;
using System.Text;
using System.Collections;
using System.Collections.Generic;
using System.IO;
using System.Text.RegularExpressions;
using System.Windows;
using System.Windows.Input;
using System.Windows.Controls;
using System.Windows.Threading;
using System.Xml.Serialization;
using System.Reflection;
using System.ComponentModel;
using ExternalNetworkStructure;
using VALREVEX.Service.Data;
using VALREVEX.Service.Structs;
using Microsoft.Win32;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using System.Runtime.InteropServices;
using System.Linq;

namespace VALREVEX {
    /// <summary>
    /// Window for capturing the inventory and traffic analyzer data of selected rings and nodes.
    /// </summary>
    public partial class TrafficAnalyzerCapture {
        // Variable declarations
        private readonly BackgroundWorker m_BackgroundWorker;
        /// <summary>
        /// Cursor in effect when the window is built; RunWorkerCompleted restores it after
        /// btnCancelAll_Click has switched to the wait cursor.
        /// </summary>
        private readonly Cursor m_DefaultCursor;
        /// <summary>
        /// Customer name read from the passport at the start of each capture; it goes into each
        /// Network header and into each XML file name.
        /// </summary>
        private string m_CompanyName;
        /// <summary>
        /// Nodes visited so far in the current run; the numerator of the percentage computed in
        /// UpdateProgress.
        /// </summary>
        private int m_CurrentNode;
        /// <summary>
        /// Version of the entry assembly, read at the start of each capture and written into the
        /// Network header.
        /// </summary>
        private Version m_EntryAssemblyVersion;
        /// <summary>
        /// Server that rings, nodes, units and licenses are read from; it is null until the
        /// H7System setter runs.
        /// </summary>
        private IServer m_H7System;
        /// <summary>
        /// Rows bound to the node list box: either the same list object as listBoundSource, or a
        /// filtered copy with its own All row inserted first.
        /// </summary>
        List<RingNodeName> listBoundControl = new List<RingNodeName>();
        /// <summary>
        /// Node rows currently selected, rebuilt on every node selection change; a row with NodeID
        /// 1 is the All row and makes GetRingData capture every node of each ring.
        /// </summary>
        List<RingNodeName> listNodesSelected = new List<RingNodeName>();
        /// <summary>
        /// Every selectable SONET node row, led by an All row; GetSonetRingsNodesSides appends to
        /// it and never clears it.
        /// </summary>
        List<RingNodeName> listBoundSource = new List<RingNodeName>();
        /// <summary>
        /// Sum of NodesCount over the selected rings; the denominator of the progress percentage.
        /// </summary>
        private int m_TotalNodes;
        /// <summary>
        /// Whether unit configuration datapoints are written to .vux files; copied from its
        /// checkbox when a capture starts.
        /// </summary>
        private bool m_GetUCFData = true;
        /// <summary>
        /// Whether traffic analyzer datapoints are collected and each ring is serialized to XML;
        /// copied from its checkbox when a capture starts.
        /// </summary>
        private bool m_GetTAData = true;
        /// <summary>
        /// Root folder from the UCF text box; the log file and the per-unit .vux folders are placed
        /// under it.
        /// </summary>
        private string m_baseUCFPath;
        /// <summary>
        /// Log for the current run; while it is null every WriteLineToLog call does nothing.
        /// </summary>
        private TextWriter m_LogWriter;
        /// <summary>
        /// The worker is taken from the window's resources under the key backgroundWorker instead
        /// of being created here, and this is the only place the readonly field is set.
        /// </summary>
        public TrafficAnalyzerCapture() {
            // Initialization call
            InitializeComponent();
            // Get the background worker object
            m_BackgroundWorker = (BackgroundWorker)FindResource("backgroundWorker");
            // Set the default folder to the user's last selected folder
            SetFolderDestinationText(string.Empty);
            // Set the initial button enabled states
            btnStartCapture.IsEnabled = false;
            // Start stays disabled until a folder and a selection exist; the browse handler and
            // lstNodes_SelectionChanged turn it on.
            btnCancelCurrent.IsEnabled = false;
            btnCancelAll.IsEnabled = false;
            btnExit.IsEnabled = true;
            // Set initial values to variables
            m_TotalNodes = 0;
            m_CurrentNode = 0;
            m_CompanyName = string.Empty;
            // While this is null, GetRingData writes an empty version string into the header.
            m_EntryAssemblyVersion = null;
            // Default cursor
            m_DefaultCursor = Cursor;
        }
        // Properties
        // The H7 system
        public IServer H7System {
            // The property has no getter. Assigning a server refreshes the folder text from the
            // registry, rebuilds the ring list and node source, and updates the license display.
            set {
                m_H7System = value;
                // Set the folder destination
                SetFolderDestinationText(FolderDestination);
                // Populate the list of available rings in the H7 system
                PopulateRings();
                // PopulateRings already ends with GetLicenseStat, so the license figures are
                // computed twice here from the same node selection.
                GetLicenseStat();
            }
        }
        // Stores and retrieves the Folder Dest the user has selected in the registry
        private string FolderDestination
        {
            // Returns an empty string when the key or value is missing or reading throws; the
            // finally block closes the key on every path, including the early returns.
            get
            {
                RegistryKey key = null;
                try
                {
                    key = Registry.CurrentUser.OpenSubKey(@"Software\SampleVendor\TrafficAnalyser\Inventory", true);
                    if (key != null)
                    {
                        object folderDest = key.GetValue("FolderDestination");
                        return folderDest == null ? string.Empty : folderDest.ToString();
                    }
                }
                catch
                {
                    return string.Empty;
                }
                finally
                {
                    if (key != null)
                        key.Close();

                }

                // Reached only when the key does not exist.
                return string.Empty;
            }
            // CreateSubKey opens the key or creates the whole path. Unlike the getter there is no
            // catch, so exceptions reach the caller, and the browse handler reports them in a
            // message box.
            set
            {
                RegistryKey key = null;
                try
                {
                    key = Registry.CurrentUser.CreateSubKey(@"Software\SampleVendor\TrafficAnalyser\Inventory");
                    if (key != null)
                        key.SetValue("FolderDestination", value);
                }
                finally
                {
                    if (key != null)
                        key.Close();

                }
            }
        }
        // Scrolls to the last item in the progress messages window
        public void ScrollToLastItem() {
            // Selects the newest message and brings it into view; nothing happens while the list
            // is empty.
            if (lstCaptureProcess.Items.Count > 0) {
                lstCaptureProcess.SelectedItem = (lstCaptureProcess.Items.GetItemAt(lstCaptureProcess.Items.Count - 1));
                // Scrolling to the first item and then to the selected one leaves the last message
                // visible at the bottom of the list.
                lstCaptureProcess.ScrollIntoView(lstCaptureProcess.Items[0]);
                lstCaptureProcess.ScrollIntoView(lstCaptureProcess.SelectedItem);
            }
        }
        /// <summary>
        /// Closes any earlier log, creates the folder chain for the path and starts a new file,
        /// replacing an existing one; any exception is swallowed, so a bad path only means no log
        /// for the run.
        /// </summary>
        private void OpenLogWriter(string path)
        {
            try
            {
                if (m_LogWriter != null) m_LogWriter.Close();
                // Directory.Create does nothing when the folder already exists.
                new FileInfo(path).Directory.Create();
                m_LogWriter = File.CreateText(path);
            }
            catch
            {
            }
        }

        /// <summary>
        /// Ends the log at the end of a run; errors are ignored and the field keeps the closed
        /// writer until the next OpenLogWriter.
        /// </summary>
        private void CloseLogWriter()
        {
            try
            {
                if (m_LogWriter != null) m_LogWriter.Close();
            }
            catch
            {
            }
        }

        /// <summary>
        /// Writes one line when a log is open, or a blank line with the default argument; errors
        /// are swallowed so logging never stops a capture.
        /// </summary>
        private void WriteLineToLog(string line = "")
        {
            try
            {
                if (m_LogWriter != null) m_LogWriter.WriteLine(line);
            }
            catch
            {
            }
        }


        // Static method for calculating node ID type.
        private static uint GetNodeIDType(ulong value) {
            // Takes bits 28 to 31 of the ID as a 4-bit type; for example (0x30000005 >> 28) & 0xF
            // is 3. GetRingData compares this type with PathType.T1Path to tell T1 rings from
            // SONET rings.
            return (uint)((value >> 28) & 0x000F);
        }


        // Shows the purchased and remaining traffic analyzer licenses for the selected nodes.
        private void GetLicenseStat()
        {
            // Shows the licensed count and the count left after the current node selection. Both
            // text blocks are set through Dispatcher.Invoke, so the call updates the window's
            // controls from whatever thread runs it.
            var passport = m_H7System.Passport;
            int remainlicense = passport.NumberOfTrafficLicenses();
            Dispatcher.Invoke(DispatcherPriority.Normal, new TextSetterDelegate(TextSetter), txtPurchasedLicensesNumber, Convert.ToString(remainlicense));
            // The All row (NodeID 1) is not a node and is not counted: with 5 licenses and All
            // plus 3 nodes selected, the display shows 5 - 3 = 2 remaining.
            int index = listNodesSelected.FindIndex(p => p.NodeID == 1);
            var listcount=0;
            if (index != -1) {
                 listcount = (listNodesSelected.Count() - 1);
            } else {
                 listcount = (listNodesSelected.Count());
            }
            Dispatcher.Invoke(DispatcherPriority.Normal, new TextSetterDelegate(TextSetter), txtRemainLicensesNumber, Convert.ToString(remainlicense - listcount));
            // The method only warns; it neither changes the selection nor disables Start.
            if (remainlicense < listcount) {
                System.Windows.Forms.MessageBox.Show(string.Format("Licenses issued for Traffic Analyzer: {0}, Please select the nodes less than or equal to licenses issued.", (remainlicense)));
                return;
            }
        }


        // Method for adding message Progress Message to report
        private void AddMessageToProgressReport(string msg) {
            // Each message is prefixed with the current local date and time in the default format.
            lstCaptureProcess.Items.Add(string.Format("{0}: {1}", DateTime.Now, msg));
            ScrollToLastItem();
            // Enable context menu items
            mnuItemCopy.IsEnabled = (lstCaptureProcess.Items.Count > 0);
            mnuItemSave.IsEnabled = (mnuItemCopy.IsEnabled);
            mnuItemEmail.IsEnabled = (mnuItemCopy.IsEnabled);
        }
        /// <summary>
        /// ThreadSafe method for setting the displayed text of a label.
        /// </summary>
        protected void TextSetter(TextBlock tb, string text) {
            // Called through Dispatcher.Invoke in GetLicenseStat so the text block is set on its
            // own thread.
            tb.Text = text;
        }
        /// <summary>
        /// Signature used with Dispatcher.Invoke to pass a text block and its text to TextSetter.
        /// </summary>
        private delegate void TextSetterDelegate(TextBlock tb, string text);
        #region Event Handler methods
        // Event handler for background worker's DoWork event
        private void BackgroundWorker_DoWork(object sender, DoWorkEventArgs e) {
            // Update the progress
            UpdateProgress("Starting Inventory Capturing..");
            // Call the method for capturing inventory
            CaptureInventory((IList)e.Argument, e);
        }
        // Event handlers for background worker's other events
        private void BackgroundWorker_ProgressChanged(object sender, ProgressChangedEventArgs e) {
            // Update the progress bar
            pbCaptureProgress.Value = e.ProgressPercentage;
            // Update user state
            if (e.UserState != null) {
                // UserState carries the message given to UpdateProgress; a null state only moves
                // the bar.
                AddMessageToProgressReport(e.UserState.ToString());
            }
        }
        /// <summary>
        /// Runs when CaptureInventory returns, stops on cancellation or throws, and re-enables the
        /// controls that btnStartCapture_Click disabled.
        /// </summary>
        private void BackgroundWorker_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e) {
            // Check if background worker was cancelled
            if (e.Cancelled) {
                // e.Cancelled reflects the e.Cancel value set inside the ring, node and unit
                // loops.
                AddMessageToProgressReport("User Cancelled.");
            }
            // Check if there was any errors
            if (e.Error != null) {
                // When a run is cancelled without an error, both User Cancelled and the completed
                // message are added and the bar is reset.
                AddMessageToProgressReport(e.Error.Message);
            } else {
                AddMessageToProgressReport("Capturing Inventory completed.");
                // Reset the progress bar
                pbCaptureProgress.Value = 0;
            }
            // Enable/Disable some buttons
            btnExit.IsEnabled = true;
            btnStartCapture.IsEnabled = true;
            btnCancelCurrent.IsEnabled = false;
            btnCancelAll.IsEnabled = false;
            // Enable ring list box
            lstRings.IsEnabled = true;
            textTAFolder.IsReadOnly = false;
            buttonBrowseTA.IsEnabled = true;
            // Restores the cursor that btnCancelAll_Click set to Wait.
            Cursor = m_DefaultCursor;
        }
        #endregion

        // Captures inventories of selected networks
        // Get the inventories for the rings selected
        private void CaptureInventory(IList selectedRings, DoWorkEventArgs e)
        {
            // Runs on the worker thread. The try/finally makes sure the log gets its end line and
            // is closed even when an exception escapes, which then reaches RunWorkerCompleted as
            // e.Error.
            try
            {
                // Get the version of the executable assembly
                Assembly entryAssembly = Assembly.GetEntryAssembly();
                // Read on every run and kept for the Network header built in GetRingData.
                m_EntryAssemblyVersion = entryAssembly.GetName().Version;
                // Get the company name of the customer registering Vista
                m_CompanyName = m_H7System.Passport.Customer();
                // The log is placed in the UCF base folder even when only TA data is exported.
                OpenLogWriter(m_baseUCFPath + @"\ucf_log.txt");
                WriteLineToLog("Begin export (UCF=" + m_GetUCFData + ", TA=" + m_GetTAData + ") at " + DateTime.Now.ToLongTimeString());
                // Both counters are reset before the totals are summed, so a second run starts
                // from zero.
                m_TotalNodes = 0;
                m_CurrentNode = 0;
                // Calculate the total nodes in the rings
                foreach (Ring r in selectedRings) m_TotalNodes += r.NodesCount;

                // When All is chosen, SelectAll puts the All entry (ID 1) among the selected
                // rings; the ID check below skips it, but its NodesCount is still added to the
                // total above.
                foreach (Ring r in selectedRings)
                {
                    WriteLineToLog(Environment.NewLine + "****** Data for " + r.RingNameAndAlias + Environment.NewLine);

                    // Do not capture All
                    if (r.ID != 1)
                    {
                        // Get inventory data of the ring
                        var network = GetRingData(r, e, m_baseUCFPath);
                        // stop working
                        if (m_BackgroundWorker.CancellationPending)
                        {
                            // Cancellation is checked after each ring; GetRingData may already
                            // have set e.Cancel and returned null for a ring stopped midway.
                            WriteLineToLog("**** Operation cancelled");
                            e.Cancel = true;
                            break;
                        }
                        // Serialize the ring object model to XML file if get traffic analyzer data
                        if (m_GetTAData && network != null)
                        {
                            // A null network, from a ring that could not be read or was cancelled,
                            // writes nothing. With TA output off the ring is still walked so that
                            // the .vux files get written.
                            WriteLineToLog("Exporting Traffic analyzer data");
                            // The file name uses the time GetRingData started this ring, so each
                            // ring gets its own timestamped file.
                            SerializeRing(network, GetFileNameForCurrentRing(r.Number, network.LastUpdated));
                        }
                        // Update progress
                        if (!e.Cancel)
                        {
                            // A cancelled run has already left the loop, so this branch only runs
                            // for rings that finished.
                            WriteLineToLog("Finished " + r.RingNameAndAlias);
                            UpdateProgress(string.Format("Saved Inventory for Ring#{0} ", r.Number));
                        }
                    }
                }
            }
            finally
            {
                // Runs even when an exception escapes the loop, so the log always gets an end time
                // and is closed.
                WriteLineToLog("Export process ended at " + DateTime.Now.ToLongTimeString());
                CloseLogWriter();
            }
        }

        /// <summary>
        /// The fields are not zero-padded: ring 4 stamped at 14:05:09 gives a name ending in
        /// _14_5_9.xml after the year, month and day, and the company name is inserted unchanged.
        /// </summary>
        private string GetFileNameForCurrentRing(int ringNo, DateTime timeStamp ) {
            return
                string.Format(@"R{0}_{1}_{2}_{3}_{4}_{5}_{6}_{7}.xml"
                              , ringNo
                              , m_CompanyName
                              , timeStamp.Date.Year
                              , timeStamp.Date.Month
                              , timeStamp.Date.Day
                              , timeStamp.TimeOfDay.Hours
                              , timeStamp.TimeOfDay.Minutes
                              , timeStamp.TimeOfDay.Seconds
                    );
        }

        // Gets the inventory for the node and its units and groups
        private ExternalNetworkStructure.Node GetNodeData(INode h7Node, DoWorkEventArgs e, string path)
        {
            // A null node gives a null result, which GetRingData skips.
            if (h7Node == null)
                return null;

            // Any exception while reading the node drops the whole node (null) instead of failing
            // the ring.
            try
            {
                // Timestamp is the moment this node is read, not the start of the ring.
                var node = new ExternalNetworkStructure.Node
                {
                    ID = h7Node.ID(),
                    Number = h7Node.NodeNo(),
                    Alias = h7Node.Alias,
                    RightNodeID = h7Node.RightNodeID,
                    MasterNodeID = h7Node.DefaultNodeTieID,
                    LeftStatus = h7Node.LeftNodeStatus(),
                    RightStatus = h7Node.RightStatus,
                    Timestamp = DateTime.Now
                };
                // Ties are fetched for the node's default tie ID and the near and far unit IDs are
                // narrowed to int; when the server returns null, NodeTies is left unassigned.
                var nodeties = h7Node.GetNodeTies(h7Node.DefaultNodeTieID);
                if (nodeties != null) {
                    node.NodeTies = new List<NodeTie>();
                    // Each tie holds near unit, near port, far unit and far port.
                    foreach (var nti in nodeties) {
                        var tie = new NodeTie
                        {
                            NodeID = node.ID,
                            UnitIdNear = (int)nti.UnitIdNear,
                            PortIdNear = nti.PortIdNear,
                            UnitIdFar =  (int)nti.UnitIdFar,
                            PortIdFar = nti.PortIdFar,
                        };
                        node.NodeTies.Add(tie);
                    }
                }
                // A missing optic or sync unit on either side is stored as ID 0.
                var opticlef =  h7Node.LeftOpticUnit();
                var opticright = h7Node.RightOpticUnit();
                var synclef = h7Node.LeftSyncUnit();
                var syncright = h7Node.RightSyncUnit();

                node.LeftOpticID = opticlef==null ? 0 : opticlef.ID();
                node.RightOpticID = opticright == null ? 0 : opticright.ID();
                node.LeftSyncID = synclef == null ? 0 : synclef.ID();
                node.RightSyncID = syncright == null ? 0 : syncright.ID();

    
                IEnumerable<IUnit> units = h7Node.GetUnits();
                // Run through all units in node
                if (units != null)
                {
                    // Cancellation is polled before each unit.
                    foreach (IUnit unit in units)
                    {
                        // stop working
                        if (m_BackgroundWorker.CancellationPending)
                        {
                            // Setting node to null and leaving the loop makes this method return
                            // null, so GetRingData leaves out the partly read node.
                            e.Cancel = true;
                            node = null;
                            break;
                        }
                        if (unit != null)
                        {
                            // The alias test uses node.Alias, which was copied from h7Node when
                            // the node object was built.
                            WriteLineToLog("** Data for " + unit.ModelName + (!String.IsNullOrEmpty(node.Alias) ? " [" + node.Alias + "]" : ""));
                            // The unit folder is "Node 7", or "Core [Node 7]" when the node has an
                            // alias, placed under the ring folder passed in from GetRingData.
                            string filePath = "Node " + h7Node.NodeNo();
                            if (!String.IsNullOrWhiteSpace(h7Node.Alias))
                            {
                                filePath = h7Node.Alias + " [" + filePath + "]";
                            }
                            filePath = path + @"\" + filePath;
                            // A unit that failed comes back null and is dropped; units skipped
                            // because no data was needed still come back and are added.
                            Unit u = GetUnitForNode(unit, filePath);
                            if (u != null)
                                node.Units.Add(u);
                        }
                    }
                }
                return node;
            }
            // ignore
            catch (Exception) {
                return null;
            }
        }

        // Get the inventory of the ring
        //     - returns a Network object
        private Network GetRingData(Ring currentRing, DoWorkEventArgs e, string path) {
            // One timestamp per ring, used as the Network's LastUpdated and therefore in the XML
            // file name.
            DateTime timestamp = DateTime.Now;

            IRing h7Ring = m_H7System.RingByID(currentRing.ID);

            // flag is true when the All node row is selected; then every node in the ring is
            // captured, otherwise only nodes whose ID is in listNodesSelected.
            int index = -1;
            var flag = false;
            index = listNodesSelected.FindIndex(p => p.NodeID == 1);
            if (index != -1 ) {
                flag = true;
            }

            // Check if h7Ring type can be obtained
            if (h7Ring == null) {
                // The counter is advanced by the ring's node count so the bar still moves past a
                // ring that cannot be read.
                m_CurrentNode += currentRing.Nodes.Count;
                UpdateProgress(string.Format("Unable to get inventory for Ring#{0}", currentRing.Number));
                return null;
            }
            // Header structure
            var network = new Network{
                                         CompanyName = m_CompanyName
                                         , LastUpdated = timestamp
                                         , VistaNETVersion = (m_EntryAssemblyVersion != null) ? m_EntryAssemblyVersion.ToString() : string.Empty
                                     };
            // Inventory for ring
            var inventoryRing = new Ring
            {
                ID = h7Ring.ID,
                Number = h7Ring.RingNo(),
                Alias = h7Ring.Alias,
                Type = GetNodeIDType(h7Ring.ID),
                Timestamp = DateTime.Now
            };
            // Each Network holds just this one ring; CaptureInventory writes one XML file per
            // Network.
            network.Rings.Add(inventoryRing);
            // List of H7 nodes in the ring
            IList<INode> h7Nodes = h7Ring.Nodes();
            // Run through all nodes
            if (h7Nodes != null)
            {
                // Cancellation is polled before each node.
                foreach (INode h7Node in h7Nodes)
                {
                    // stop working
                    if (m_BackgroundWorker.CancellationPending)
                    {
                        // A null network tells CaptureInventory to write no XML for this ring.
                        e.Cancel = true;
                        network = null;
                        break;
                    }
                    // The counter is advanced before the selection filter, so skipped nodes still
                    // move the progress bar.
                    m_CurrentNode++;
                    if (h7Node != null)
                    {
                        WriteLineToLog("**** Data for node " + h7Node.NodeNo()+ (!String.IsNullOrEmpty(h7Node.Alias) ? " [" + h7Node.Alias + "]" : ""));
                        // Without the All row, nodes missing from the selection are skipped and
                        // get no files or XML entry.
                        if (!flag) {
                            index =
                            listNodesSelected.FindIndex(p => p.NodeID == h7Node.ID());
                            if (index == -1) {
                                continue;
                            }
                        }
                        // Show current ring number and node number
                        UpdateProgress(string.Format("Capturing inventory for Ring#{0} Node#{1}.", currentRing.Number, h7Node.NodeNo()));
                        // The ring type comes from bits 28 to 31 of the ring ID (see
                        // GetNodeIDType).
                        bool isT1MXRing = (inventoryRing.Type == (uint)PathType.T1Path);
                        // For example, T1 group 2 aliased North gives <base>\T1MX\North [Group 2],
                        // and SONET ring 2 without an alias gives <base>\SONET\Ring 2.
                        var path2 = (isT1MXRing ? "Group " : "Ring ") + h7Ring.RingNo();
                        if (!String.IsNullOrWhiteSpace(h7Ring.Alias))
                        {
                            path2 = h7Ring.Alias + " [" + path2 + "]";
                        }
                        path2 = path + "\\" + (isT1MXRing ? "T1MX" : "SONET") + "\\" + path2;
                        // Get node inventory
                        ExternalNetworkStructure.Node n = GetNodeData(h7Node, e, path2);
                        if (n != null)
                            inventoryRing.Nodes.Add(n);
                    }
                }
            }
            return network;
        }
        /// <summary>
        /// To populate Rings of the Sonet Nodes and sides.
        /// Also adds All rings.This lists the the Sonet Rings whose left sides Optic unit has no sdh protocol.
        /// </summary>
        private ArrayList GetSonetRingsNodesSides() {
            // Builds the SONET part of the ring list and fills listBoundSource with one row per
            // node that can be offered.
            ArrayList tempList = new ArrayList();
            // Populate a ring struct to represent all rings
            Ring ringAll = new Ring {
                                        ID = 1,
                                        Alias = "All"
                                    };
            // The All entry goes first, so it is index 0 in the ring list box; PopulateNodes and
            // lstRings_SelectionChanged rely on that position.
            tempList.Add(ringAll);
            IList<IRing> rings;
            RingNodeName rnName;
            if (m_H7System != null)
            {
                rings = m_H7System.NetworkByType(PathType.SonetPath).Rings();
                // Determine if rings were defined

                if ((rings != null) && (rings.Count > 0))
                {
                    rnName = null;
                    // An All node row is appended on every call whenever SONET rings exist.
                    rnName = new RingNodeName() {
                                                    Node = "All",
                                                    NodeID = 1
                                                };
                    listBoundSource.Add(rnName);
                    foreach (var ring in rings)
                    {
                        if (ring != null)
                        {
                            // ORs every node's left status together; a ring where all are zero is
                            // taken as not a logical device and left out entirely.
                            ulong nodeStatus = 0;
                            foreach (var node in ring.Nodes())
                            {
                                if (node != null)
                                    nodeStatus |= node.LeftNodeStatus();
                            }

                            // Check if it is a logical device
                            if (nodeStatus != 0)
                            {
                                // sdh marks an SDH optic found in this ring; i numbers the
                                // qualifying nodes from 1.
                                var sdh = false;
                                var i = 0;
                                string nodeAlias = "";
                                // ... populate a ring struct to represent the ring ...
                                var sonetRing = new Ring
                                {
                                    ID = ring.ID,
                                    Number = ring.RingNo(),
                                    Alias = ring.Alias,
                                    Type = GetNodeIDType(ring.ID),
                                    NodesCount = ring.Nodes().Count
                                };
                                foreach (var node in ring.Nodes())
                                {
                                    if (node != null) {
                                        rnName = null;
                                        var serviceUnit = node.ServiceUnit();
                                        var lefSide = node.LeftOpticUnit();
                                        var rightSide = node.RightOpticUnit();

                                        // Only nodes with both a left optic unit and a service
                                        // unit are numbered and offered; other nodes are passed
                                        // over without an SDH check.
                                        if ((lefSide != null) && (serviceUnit != null))
                                        {
                                            ++i;
                                            // Labels are positional, "<RingNameAndAlias>-Node-3"
                                            // for the third qualifying node, not the node's own
                                            // number.
                                            nodeAlias = sonetRing.RingNameAndAlias + "-Node-" + i.ToString();

                                            if ((lefSide != null))
                                            {
                                                // A row is built only when the left optic is not
                                                // SDH; the row's side fields come from the service
                                                // unit.
                                                sdh = lefSide.Sdh();
                                                if (!sdh && (serviceUnit != null))
                                                {
                                                    rnName = new RingNodeName() {
                                                                                    Ring = ring.Alias,
                                                                                    RingID = ring.ID,
                                                                                    Node = nodeAlias,
                                                                                    NodeID = node.ID(),
                                                                                    LeftSide = serviceUnit.Alias,
                                                                                    LeftSideID = serviceUnit.ID()
                                                                                };
                                                }
                                            }
                                            // The right optic is checked only when the left one is
                                            // not SDH.
                                            if (!sdh && (rightSide != null))
                                            {
                                                sdh = rightSide.Sdh();
                                            }

                                            // An SDH optic on any qualifying node stops the scan
                                            // and excludes the ring; rows already added for
                                            // earlier nodes of that ring remain in
                                            // listBoundSource.
                                            if (sdh) break;
                                            if (rnName != null) listBoundSource.Add(rnName);
                                        }
                                    }
                                }
                                // Rings reaching here have a non-zero combined status and no SDH
                                // optic on a qualifying node.
                                if (!sdh) tempList.Add(sonetRing);
                            }
                        }
                    }
                }
            }
            return tempList;
        }
        /// <summary>
        /// To populate Rings of the Sonet Rings.
        /// This lists the the Sonet Rings whose optic units have no sdh protocol.
        /// </summary>
        private ArrayList GetSonetRings() {
            // Applies the SONET filter without building node rows or an All entry, and checks both
            // optics on every non-null node whether or not it has a service unit.
            ArrayList tempList = new ArrayList();
            if (m_H7System != null) {
                IList<IRing> rings = m_H7System.NetworkByType(PathType.SonetPath).Rings();
                // Determine if rings were defined
                if ((rings != null) && (rings.Count > 0))
                {
                    foreach(var ring in rings)
                    {
                        if (ring != null)
                        {
                            ulong nodeStatus = 0;
                            foreach (var node in ring.Nodes())
                            {
                                if (node != null)
                                    nodeStatus |= node.LeftNodeStatus();
                            }
                            // Check if it is a logical device
                            if (nodeStatus != 0)
                            {
                                // The first SDH optic on either side of any node excludes the
                                // ring.
                                var sdh = false;
                                // Run through all nodes ... IList<INode>
                                foreach (var node in ring.Nodes())
                                {
                                    if (node != null)
                                    {
                                        var leftOptic = node.LeftOpticUnit();
                                        var rightSide = node.RightOpticUnit();
                                        if ((leftOptic != null && leftOptic.Sdh()))
                                        {
                                            sdh = true; break;
                                        }
                                        if ((rightSide != null && rightSide.Sdh()))
                                        {
                                            sdh = true; break;
                                        }
                                    }
                                }
                                if (!sdh)
                                {
                                    var sonetRing = new Ring
                                    {
                                        ID = ring.ID,
                                        Number = ring.RingNo(),
                                        Alias = ring.Alias,
                                        Type = GetNodeIDType(ring.ID),
                                        NodesCount = ring.Nodes().Count
                                    };
                                    tempList.Add(sonetRing);
                                }
                            }
                        }
                    }
                }
            }
            return tempList;
        }
        /// <summary>
        /// To populate Rings of the T1MX Rings.
        /// To get all T1MXx rings.
        /// </summary>
        private ArrayList GetT1mxRings() {
            // T1 rings are filtered only on a non-zero combined left status; there is no SDH check
            // and no node rows are added, so T1 nodes never appear in the node list.
            ArrayList tempList = new ArrayList();
            if (m_H7System != null) {

                IList<IRing> rings = m_H7System.NetworkByType(PathType.T1Path).Rings();
                // Determine if rings were defined
                if ((rings != null) && (rings.Count > 0))
                {
                    foreach(var ring in rings)
                    {
                        if (ring != null)
                        {
                            ulong nodeStatus = 0;
                            foreach (var node in ring.Nodes())
                            {
                                if (node != null)
                                    nodeStatus |= node.LeftNodeStatus();
                            }

                            // Check if it is a logical device
                            if (nodeStatus != 0)
                            {
                                // NodesCount feeds the total that CaptureInventory uses for the
                                // progress percentage.
                                Ring t1mxRing = new Ring {
                                                             ID = ring.ID,
                                                             Number = ring.RingNo(),
                                                             Alias = ring.Alias,
                                                             Type = GetNodeIDType(ring.ID),
                                                             NodesCount = ring.Nodes().Count
                                                         };
                                tempList.Add(t1mxRing);
                            }
                        }
                    }
                }
            }
            return tempList;
        }
        // Gets the inventory of a unit
        private ExternalNetworkStructure.Unit GetUnitForNode(IUnit h7Unit, string path)
	{
        // Any exception in this outer try logs the message and returns null, so the unit is left
        // out of the node.
        try {
		    // Create a unit object
		    ExternalNetworkStructure.Unit unit = new ExternalNetworkStructure.Unit
            {
                ID = h7Unit.ID(),
                Alias = h7Unit.Alias,
                Type = h7Unit.ModelName,
                TypeID = h7Unit.TypeID(),
                Address = h7Unit.Address,
                Subpath = h7Unit.Subpath,
                Option = (byte)h7Unit.Option(),
                SerialNumber = Static.PackSerialNumber(h7Unit.SerialNumber),
                Side = h7Unit.Side,
                Version = (short)h7Unit.Version(),
                UsedForTM = h7Unit.UsedForTraffic
            };

            // Path elements arrive as an Array; zero values are dropped and the rest renumbered
            // from 0, so [5, 0, 9] becomes {0: 5}, {1: 9}.
            var pathElems = h7Unit.PathElements();
            if (pathElems != null)
            {
                var i = 0;
                for (var j = 0; j <= pathElems.GetUpperBound(0); j++)
                {
                    var p = (int)pathElems.GetValue(j);
                    if (p != 0)
                        unit.PathElements.Add(new PathElement { ID = i++, Value = p });
                }
                WriteLineToLog("Got " + unit.PathElements.Count + " path elements");
            }

            // With UCF output off, a unit not marked for traffic needs no datapoints and is
            // returned with only its header fields and path elements.
            if (!unit.UsedForTM && !m_GetUCFData) { WriteLineToLog("No data needed from this unit, skipping"); return unit; }
            // A disconnected unit is also returned with only its header fields and path elements.
            if (!h7Unit.IsConnected()) { WriteLineToLog("Unit disconnected, skipping"); return unit; }

			// Get the associated unit datapoints (TA datapoints are also included in the list)
            List<InventoryItem> itemsUCF = null;
            try
            {
                // The argument is !m_GetUCFData; an exception here is swallowed and the reads
                // below still run.
                if (h7Unit != null) h7Unit.CreateAllData(!m_GetUCFData); // get ta data only if ta
            } catch { }
            try
            {
                if (h7Unit != null)
                {
                    if (m_GetUCFData) // read configuration for unit configuration file
                    {
                        // A datapoint goes into the .vux file only when the unit is local or its
                        // group is NMS; the datapoint itself is not examined.
                        Func<IDatapoint, IGroup, IUnit, bool> dpIsRW = (IDatapoint _dp, IGroup _group, IUnit _unit) => (_unit.IsLocal() || _group.NMS);
                        // Flattens groups, datapoints and array items into one InventoryItem per
                        // element, keeping 0-based group and datapoint positions; a datapoint with
                        // NumberOfItems 3 yields ArrayIndex 0, 1 and 2. The query is lazy, so
                        // reader.Count() and reader.ToList() below each enumerate it and read
                        // every value twice.
                        var reader = h7Unit.Groups()    
                                           .Select((value, index) => new { value, index })
                                           .SelectMany(datagroup => datagroup.value.Datapoints.Select((value, index) => new { value, index })
                                                                                              .Select(datapoint => new { datagroup, datapoint }))
                                           .Where(c => dpIsRW(c.datapoint.value, c.datagroup.value, h7Unit))
                                           .SelectMany(c => System.Linq.Enumerable.Range(0, c.datapoint.value.NumberOfItems),
                                                            (c, i) => new InventoryItem
                                                                      {
                                                                          GroupIndex = c.datagroup.index,
                                                                          DatapointIndex = c.datapoint.index,
                                                                          ArrayIndex = i,
                                                                          GroupName = c.datagroup.value.Name,
                                                                          DatapointName = c.datapoint.value.Name,
                                                                          Value = c.datapoint.value.Value(i)
                                                                      });
                        string modelName = h7Unit.ModelName;
                        string alias = h7Unit.Alias;
                        string shortPath = h7Unit.GetShortPathElements();

                        // Model X2 with alias Core and short path 1/3 gives "Core [X2] [1/3]"
                        // before the replacements below turn it into "Core [X2] [1-3]".
                        var filePath = modelName; 
                        if (!String.IsNullOrWhiteSpace(alias))
                        {
                            filePath = alias + " [" + filePath + "]";
                        }
                        if (!String.IsNullOrWhiteSpace(shortPath))
                        {
                            filePath = filePath + " [" + shortPath + "]";
                        }
                        // Slashes become dashes and each colon becomes ", ", so the name stays a
                        // single file name.
                        filePath = Regex.Replace(filePath, @"[\\/]", "-");
                        filePath = Regex.Replace(filePath, @"[:]", ", ");
                        // Keeps word characters, @, -, spaces, square brackets and commas;
                        // anything else, such as '.' or '#', becomes '_'.
                        filePath = Regex.Replace(filePath, @"[^\w@\-\ \[ \]\,]", "_");
                        // The .vux file goes in the unit's node folder built by GetNodeData.
                        filePath = path + @"\" + filePath + ".vux";

                        WriteLineToLog("Got " + reader.Count() + " unit configuration datapoints");
                        // UCF data is written right away and never added to the returned unit;
                        // only the TA items below fill unit.Groups.
                        SaveUCF(h7Unit, reader.ToList(), filePath);
                    }
                    // TA items come only from groups flagged UsedForTraffic, with no local or NMS
                    // filter.
                    if (m_GetTAData)
                    {
                        // Traffic analyser datapoints
                        var reader = h7Unit.Groups()
                                           .Select((value, index) => new { value, index })
                                           .Where(datagroup => datagroup.value.UsedForTraffic)
                                           .SelectMany(datagroup => datagroup.value.Datapoints.Select((value, index) => new { value, index })
                                                                                              .Select(datapoint => new { datagroup, datapoint }))
                                           .SelectMany(c => System.Linq.Enumerable.Range(0, c.datapoint.value.NumberOfItems),
                                                            (c, i) => new InventoryItem
                                                                      {
                                                                          GroupIndex = c.datagroup.index,
                                                                          DatapointIndex = c.datapoint.index,
                                                                          ArrayIndex = i,
                                                                          GroupName = c.datagroup.value.Name,
                                                                          DatapointName = c.datapoint.value.Name,
                                                                          Value = c.datapoint.value.Value(i)
                                                                      });
                        itemsUCF = reader.ToList();
                   
                        WriteLineToLog("Got " + itemsUCF.Count + " traffic analyser datapoints");
                    }
                }
            }
            catch { itemsUCF = null; }

            // Without TA output, or after a read error, the unit keeps only its header fields and
            // path elements.
            if (itemsUCF == null) return unit;

            // Populate inventory for the unit object ...
            int groupIndex = -1;
            // ... by cycling through results
            for (int i = 0; i < itemsUCF.Count; i++)
            {
                // Create a group item in array list
                ExternalNetworkStructure.Group group = new ExternalNetworkStructure.Group();
                // Get the group number
                int index = itemsUCF[i].GroupIndex;
                // If there is a new group, add the group name into the collection
                if (groupIndex != index)
                {
                    // Items arrive in group order from the query, so a change of GroupIndex starts
                    // a new Group.
                    groupIndex = index;
                    group = new ExternalNetworkStructure.Group
                    {
                        ID = index,
                        Name = itemsUCF[i].GroupName
                    };
                    unit.Groups.Add(group);
                }
                // Add the datapoints into the newly created group ...
                try
                {
                    bool added = false;
                    // Example with group indexes [0, 0, 1]: at i = 0 group 0 is created and this
                    // loop adds two items, leaving i = 2; the check after the loop steps back to
                    // 1, the for loop moves to 2, and group 1 is created for the third item.
                    while (i < itemsUCF.Count && index == itemsUCF[i].GroupIndex)
                    {
                        group.Datapoints.Add(new Datapoint
                        {
                            Index = itemsUCF[i].DatapointIndex,
                            ArrayIndex= itemsUCF[i].ArrayIndex,
                            Name = itemsUCF[i].DatapointName,
                            Value = (itemsUCF[i].Value == null)? string.Empty : itemsUCF[i].Value
                        });
                        // added lets the step-back after the loop happen only when this loop
                        // consumed at least one item.
                        added = true;
                        i++;
                    }
                    // go back one position when we break out of the loop because we miss the next item in the original list
                    if (added && (i == itemsUCF.Count || index != itemsUCF[i].GroupIndex))
                        i--;
                }
                // ... but ignore if there are no datapoints in the group
                catch {}
            }
            // The unit carries its header fields, path elements and any TA groups.
            return unit;

		} catch (Exception ex) {
            // The error is logged and the unit is dropped from its node.
            WriteLineToLog("error: " + ex.Message);
            return null;
		}
	}
        // Populate the list of rings associated with the H7 system
        private void PopulateRings() {
            // Display SONET rings
            // Display All for SONET rings
            ArrayList tempList = new ArrayList();
            // SONET rings, with All first, come before T1 rings, which keeps All at index 0.
            tempList.AddRange(GetSonetRingsNodesSides());
            // Display T1MX rings
            tempList.AddRange(GetT1mxRings());
            // Set the ring objects in the list as the list box's item source
            if (tempList.Count> 0) {
                // Rows show RingNameAndAlias and use the ring ID as their value.
                lstRings.ItemsSource = tempList;
                lstRings.DisplayMemberPath = "RingNameAndAlias";
                lstRings.SelectedValuePath = "ID";
            } else{
                lstRings.ItemsSource = null;
            }
            // The license display is refreshed against the current node selection.
            GetLicenseStat();
        }
        //Populates the Selected Node in the List Boxes
        private void PopulateNodes()
        {
            // When All is the first selected ring the node list shows the whole source; otherwise
            // it shows only the rows whose RingID matches a selected ring, with a new All row on
            // top, or just that All row when no ring is selected.
            List<RingNodeName> listSelectedRings = new List<RingNodeName>();
            RingNodeName rnSelect = null;
            // This assigns the same list object, not a copy.
            listBoundControl = listBoundSource;
            if (lstRings.SelectedIndex != 0)
            {
                if (lstRings.SelectedItems != null)
                {
                    for (int j = 0; j < lstRings.SelectedItems.Count; j++)
                    {
                        Ring ringBound = (Ring)lstRings.SelectedItems[j];
                        rnSelect = new RingNodeName
                        {
                            RingID = ringBound.ID,
                            Ring = ringBound.Alias
                        };
                        listSelectedRings.Add(rnSelect);

                    }
                    // The join keeps source order and yields each matching row once per selected
                    // ring with that ID.
                    listBoundControl = (from l1 in listBoundSource
                                        join l2 in listSelectedRings on l1.RingID equals l2.RingID
                                        select l1).ToList();
                    rnSelect = new RingNodeName
                    {
                        Node = "All", NodeID = 1
                    };
                    // Insert the option
                    listBoundControl.Insert(0, rnSelect);
                }
            }
            // Set the ring objects in the list as the list box's item source
            if (listBoundControl.Count > 0)
            {
                // Rows show their Node label.
                lstNodes.ItemsSource = listBoundControl;
                lstNodes.DisplayMemberPath = "Node";
                lstNodes.SelectedValuePath = "ID";
            }
            else
            {
                lstNodes.ItemsSource = null;
            }
        }
        // Restore the window position from registry
        private void RestorePosition() {
            // A missing value converts to 0, so a key without size values falls back to 580 by
            // 380. Exceptions are not caught here; the finally block only closes the key.
            RegistryKey key = null;
            try
            {
                key = Registry.CurrentUser.OpenSubKey(@"Software\SampleVendor\TrafficAnalyser\Inventory", true);
                if (key != null)
                {
                    int top = Convert.ToInt32(key.GetValue("Top"));
                    int left = Convert.ToInt32(key.GetValue("Left"));
                    int width = Convert.ToInt32(key.GetValue("Width"));
                    int height = Convert.ToInt32(key.GetValue("Height"));
                    int windowState = Convert.ToInt32(key.GetValue("WindowState"));
                    // A stored minimized state reopens as Normal; a maximized window keeps its
                    // default position and size.
                    if (windowState == (int)WindowState.Maximized)
                    {
                        WindowState = WindowState.Maximized;
                    }
                    else
                    {
                        WindowState = (windowState == (int)WindowState.Minimized) ? WindowState.Normal : (WindowState)windowState;
                        System.Drawing.Rectangle workingArea = System.Windows.Forms.Screen.PrimaryScreen.WorkingArea;
                        // Top and Left are raised to the primary screen's working-area origin and
                        // the size is capped to its extent; a stored width of 5000 on a 1920-wide
                        // area becomes 1920. Positions past the right or bottom edge are not moved
                        // back.
                        Top = ((top < workingArea.Top) ? workingArea.Top : top);
                        Left = ((left < workingArea.Left) ? workingArea.Left : left);
                        if (width == 0) width = 580;
                        Width = ((width < workingArea.Width) ? width : workingArea.Width);
                        if (height == 0) height = 380;
                        Height = ((height < workingArea.Height) ? height : workingArea.Height);
                    }
                }
            }
            finally
            {
                if (key != null)
                    key.Close();

            }
        }

        // Save the ring data to the specified folder as XML file
        private void SerializeRing(Network network, string fileName) {
            // The folder is read from the registry at this moment, not from the text box; an
            // exception while creating or writing the file reaches CaptureInventory and ends the
            // run.
            if (network != null) {
                // Create a serializer object
                XmlSerializer writer = new XmlSerializer(typeof(Network));
                // Create an XML doc
                StreamWriter textWriter = new StreamWriter(Path.Combine(FolderDestination, fileName));
                // Serialize the network object to XML
                writer.Serialize(textWriter, network);
                // Closing flushes the XML to disk.
                textWriter.Close();
            }
        }

        // Writes unit configuration file (UCF) data to a file
        private void SaveUCF(IUnit unit, IList<InventoryItem> data, string filename)
        {
            // Layout: a title line, model name, numeric type ID, option, address and item count,
            // then a line of sixteen '=' characters; each item follows as six lines (group index,
            // datapoint index, array index, group name, datapoint name, value) ending with "===".
            TextWriter m_Writer = null;

            try 
            {
                // open a file
                new FileInfo(filename).Directory.Create();
                m_Writer = File.CreateText(filename);

                m_Writer.WriteLine("VUX 2 - VistaNET Unit Data Exchange File, version 2");
                m_Writer.WriteLine(unit.ModelName);
                m_Writer.WriteLine((int)unit.TypeID());
                m_Writer.WriteLine(unit.Option());
                m_Writer.WriteLine(unit.Address);
                m_Writer.WriteLine(data.Count);
                // PadRight(16, '=') turns the single '=' into sixteen of them.
                m_Writer.WriteLine("=".PadRight(16, '='));

                foreach (var item in data)
                {
                    m_Writer.WriteLine(item.GroupIndex);
                    m_Writer.WriteLine(item.DatapointIndex);
                    m_Writer.WriteLine(item.ArrayIndex);
                    m_Writer.WriteLine(item.GroupName);
                    m_Writer.WriteLine(item.DatapointName);
                    m_Writer.WriteLine(item.Value);
                    m_Writer.WriteLine("===");
                } // foreach (elements)                    
            }
            catch
            {
                // A write error is only logged, so the run continues with the next unit.
                WriteLineToLog("Error writing to " + filename);
            } // try
            // finally, close the file
            finally
            {
                if (m_Writer != null)
                    m_Writer.Close();
                // "Wrote" is logged from finally, so it also follows an error line.
                WriteLineToLog("Wrote " + filename);
            } 
        }
        // Shows the destination folder in the text box
        private void SetFolderDestinationText(string folderDest)
        {
            // The caret is moved to the end so the end of a long path stays visible.
            textTAFolder.Text = folderDest;
            textTAFolder.Select(textTAFolder.Text.Length, 0);
        }

        // Stores the window position
        private void StorePosition() {
            RegistryKey key = null;
            try
            {
                // Top and Left below zero are saved as 0; Width and Height are saved as doubles.
                key = Registry.CurrentUser.CreateSubKey(@"Software\SampleVendor\TrafficAnalyser\Inventory");
                if (key != null)
                {
                    key.SetValue("Top", (Top > 0) ? Top : 0);
                    key.SetValue("Left", (Left > 0) ? Left : 0);
                    key.SetValue("Width", Width);
                    key.SetValue("Height", Height);
                    // Saved as an int so RestorePosition can compare it with the WindowState
                    // values.
                    key.SetValue("WindowState", (int)WindowState);
                }
            }
            finally
            {
                if (key != null)
                    key.Close();

            }
        }

        // Method for updating the progress of the background worker
        private void UpdateProgress(string progressMessage) {
            // Percent is current/total × 100, truncated: 3 of 8 nodes gives 37.5, reported as 37.
            if (m_BackgroundWorker != null && m_BackgroundWorker.WorkerReportsProgress) {
                int progress = (int)(((float)m_CurrentNode / (float)m_TotalNodes) * 100);
                m_BackgroundWorker.ReportProgress(progress, progressMessage);
            }
        }
        #region UI Event Handlers
        // Event handler for window closing
        // Application does not close until inventory capturing has finished unless it is cancelled.
        private void Window_Closing(object sender, System.ComponentModel.CancelEventArgs e) {
            // While a capture runs, closing first asks whether to cancel; if the user declines the
            // close is cancelled, and if the user agrees the window closes while the worker is
            // still stopping. The position is stored either way.
            if (m_BackgroundWorker.IsBusy) {
                if (!m_BackgroundWorker.CancellationPending ) {
                    // The handler does not use its event args, so null is passed.
                    btnCancelAll_Click(sender, null);
                    if(!m_BackgroundWorker.CancellationPending) e.Cancel = true;
                }
            }
            // Store the position of the window
            StorePosition();
        }
        // Event handler for window initialized
        private void Window_Initialized(object sender, EventArgs e) {
            // Restore the position of the window
            RestorePosition();
        }
        // Event handler for cancel all button
        private void btnCancelAll_Click(object sender, RoutedEventArgs e) {
            // Cancelling is cooperative: CancelAsync only sets CancellationPending, which the
            // ring, node and unit loops poll.
            var result = System.Windows.Forms.MessageBox.Show("You want to cancel inventory capturing. If you proceed, no inventory will be stored for selected rings. Are you sure you want to continue?", "Cancelling Inventory Capturing", System.Windows.Forms.MessageBoxButtons.YesNo, System.Windows.Forms.MessageBoxIcon.Warning);
            if (result == System.Windows.Forms.DialogResult.Yes) {
                if (m_BackgroundWorker.WorkerSupportsCancellation) {
                    // The wait cursor stays until RunWorkerCompleted restores the default one.
                    Cursor = Cursors.Wait;
                    this.btnCancelAll.IsEnabled = false;
                    // Runs on the UI thread, so the message goes through ReportProgress with the
                    // percentage reached so far.
                    UpdateProgress(String.Format("Cancelling inventory capture..."));
                    m_BackgroundWorker.CancelAsync();
                }
            }
        }
        // Event handler for cancel current button
        private void btnCancelCurrent_Click(object sender, RoutedEventArgs e) {
        }
        // Event handler for destination folder
        private void btnDestFolderBrowse_Click(object sender, RoutedEventArgs e) {
            // Shared by both browse buttons and told apart by sender; the dialog always starts
            // from the TA folder text.
            try {
                var dialog = new System.Windows.Forms.FolderBrowserDialog()
                {
                    Description = "Select the directory that you want to use as the default.",
                    SelectedPath = this.textTAFolder.Text
                };
                var res = dialog.ShowDialog();
                if (res == System.Windows.Forms.DialogResult.OK) 
                {
                    if (sender == this.buttonBrowseUCF)
                    {
                        // The UCF folder is kept only in the text box and is not saved to the
                        // registry.
                        this.textUCFFolder.Text = dialog.SelectedPath;
                    }
                    else if (sender == this.buttonBrowseTA)
                    {
                        this.SetFolderDestinationText(dialog.SelectedPath);
                        // The TA folder is both shown and saved, and SerializeRing later reads it
                        // back from the registry.
                        this.FolderDestination = dialog.SelectedPath;
                    }
                }
                // Enable/Disable buttons
                btnStartCapture.IsEnabled = (textTAFolder.Text.Length > 0 && lstRings.SelectedItems.Count>0);
                btnCancelAll.IsEnabled = false;
                btnCancelCurrent.IsEnabled = false;
            }
            catch (Exception ex) {
                // This includes errors raised by the FolderDestination setter when it saves the
                // folder.
                System.Windows.Forms.MessageBox.Show(string.Format("Cannot open folder directory: {0}", ex.Message), "Error",System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Warning);
            }
        }
        // Event handler for exit button
        private void btnExit_Click(object sender, RoutedEventArgs e) {
            Close();
        }
        // Event handler for start capture button

        private void btnStartCapture_Click(object sender, RoutedEventArgs e) {

            // The wait cursor only covers starting the worker; RunWorkerAsync returns at once and
            // the finally restores the cursor.
            Cursor crs = Cursor;
            try {
            this.Cursor = Cursors.Wait;
            if (m_H7System != null)
            {
                // Get selections
                m_GetUCFData = checkOutputUCF.IsChecked ?? true;
                m_GetTAData = checkOutputTA.IsChecked ?? true;
                // These fields are set on the UI thread before the worker starts, and the worker
                // reads them. SelectedItems is passed as the worker argument, and lstRings is
                // disabled below so the ring selection cannot change during the run.
                m_baseUCFPath = textUCFFolder.Text;

                // Run background worker to capture inventory
                m_BackgroundWorker.RunWorkerAsync(lstRings.SelectedItems);
                // Disable some controls
                textTAFolder.IsReadOnly = true;
                buttonBrowseTA.IsEnabled = false;
                btnStartCapture.IsEnabled = false;
                btnCancelAll.IsEnabled = true;
                btnExit.IsEnabled = false;
                btnCancelCurrent.IsEnabled = false;
                lstRings.IsEnabled = false;
                }
            } catch (Exception ex) {
                // Shows, for example, the exception RunWorkerAsync throws when the worker is
                // already busy.
                AddMessageToProgressReport(ex.Message);

            } finally {
                this.Cursor = crs;
            }
        }

        /// <summary>
        /// The node list is rebuilt first; choosing All, the first row, then selects every ring,
        /// which raises this handler again with All still first, so PopulateNodes keeps the whole
        /// source list.
        /// </summary>
        private void lstRings_SelectionChanged(object sender, SelectionChangedEventArgs e) {
                PopulateNodes();
                if (lstRings.SelectedIndex == 0) {
                    lstRings.SelectAll();
                    return;
                }
                if (lstRings.SelectedIndex == 0)
                {
                    lstRings.SelectedItems.Clear();
                }
        }

        /// <summary>
        /// Start is enabled only with a folder and at least one node row selected; choosing the All
        /// row selects every row.
        /// </summary>
        private void lstNodes_SelectionChanged(object sender, SelectionChangedEventArgs e) {
            btnStartCapture.IsEnabled = (textTAFolder.Text.Length > 0 && lstNodes.SelectedItems.Count > 0);
            btnCancelAll.IsEnabled = false;
            btnCancelCurrent.IsEnabled = false;
            if (lstNodes.SelectedIndex == 0) {
                // SelectAll raises this handler again, and that inner call rebuilds the snapshot
                // and license counts from the full selection.
                lstNodes.SelectAll();
            }
            if(lstNodes.SelectedItems != null)
            {
                // Cleared and refilled so it matches the list box exactly; GetRingData and
                // GetLicenseStat read it.
                listNodesSelected.Clear();
                for (int j = 0; j < lstNodes.SelectedItems.Count; j++)
                {
                    RingNodeName bindr = (RingNodeName)lstNodes.SelectedItems[j];
                    listNodesSelected.Add(bindr);
                }
            }
            GetLicenseStat();
        }
        #endregion
        private void mnuItemClear_Click(object sender, RoutedEventArgs e) {
            // Only the visible messages are removed; the menu items stay enabled.
            lstCaptureProcess.Items.Clear();
        }
        private void mnuItemCopy_Click(object sender, RoutedEventArgs e) {
            try {
                // A header line, then each message on its own CRLF-separated line, placed on the
                // clipboard as text.
                StringBuilder sb = new StringBuilder("----- Traffic Analyzer Status Progress -----");
                foreach (string s in lstCaptureProcess.Items) {
                    sb.Append('\r').Append('\n').Append(s);
                }
                System.Windows.Forms.Clipboard.SetDataObject(sb.ToString());
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Cannot copy: {0}", ex.Message), "Error Copying",System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error);
            }
        }

        private void mnuItemEmail_Click(object sender, RoutedEventArgs e) {
            try
            {
                // Each message is percent-escaped and joined with encoded CR LF (%0d%0a) so the
                // line breaks survive in the mailto body; the header line and subject are not
                // escaped.
                StringBuilder sb = new StringBuilder("----- Traffic Analyzer Status Progress -----");
                foreach (string s in lstCaptureProcess.Items) {
                    sb.Append(@"%0d%0a" + Uri.EscapeDataString(s));
                }
                // Starting a mailto URI hands it to the system's default mail handler; failures
                // are shown in a message box.
                System.Diagnostics.Process.Start("mailto:techservices@support.example?subject=Traffic Analyzer Status Progress&body=" + sb.ToString());
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Cannot email: {0}", ex.Message), "Error Emailing",System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error);
            }
        }
        /// <summary>
        /// Writes the same text as the Copy command to a chosen .txt file, replacing an existing
        /// file.
        /// </summary>
        private void mnuItemSave_Click(object sender, RoutedEventArgs e) {
            try {
                var saveFileDialog = new System.Windows.Forms.SaveFileDialog();
                saveFileDialog.Filter = "Text files (*.txt)|*.txt";
                if(saveFileDialog.ShowDialog() == System.Windows.Forms.DialogResult.OK) {
                    StringBuilder sb = new StringBuilder("----- Traffic Analyzer Status Progress -----");
                    foreach (string s in lstCaptureProcess.Items) {
                        sb.Append('\r').Append('\n').Append(s);
                    }
                    var writer = File.CreateText(saveFileDialog.FileName);
                    if (writer != null) {
                        // WriteLine adds one line break after the text.
                        writer.WriteLine(sb);
                        writer.Close();
                    }
                }
            }
            catch (Exception ex)
            {
                System.Windows.Forms.MessageBox.Show(string.Format("Cannot save a file: {0}", ex.Message), "Error Saving",System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Error);
            }
        }
    }
}
