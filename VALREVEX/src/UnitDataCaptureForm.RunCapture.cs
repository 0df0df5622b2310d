/*
 * Runs one capture job against the live server tree, walking networks, rings, nodes and units and
 * keeping only what the capture definition selects. Each unit can get a configuration file written
 * to an archive path and copied into a current folder, and its traffic datapoints can be gathered
 * into an in-memory ring structure that is written as one XML file per ring. Pass 0 only registers
 * selected nodes and units in a shared status dictionary, and later passes capture and retry them.
 * The ref resume_info carries the run count, completed rings and nodes, and alerts between paused
 * runs.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Threading;
using System.Windows.Forms;
using System.IO;
using ExternalNetworkStructure;
using System.Reflection;
using VALREVEX.Service.Data;
using VALREVEX.Service.Structs;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
    public partial class UnitDataCaptureForm
    {
        /// <summary>
        /// Throws before any logging if capture or resume_info is null or one of its four text
        /// fields is blank. Otherwise it mutates resume_info in place (ResumeCount, RingsComplete,
        /// NodesComplete, Alerts). It reports progress through bgwCapture as (finished, total)
        /// tuples and watches the cancel flags between units. The method has no return value:
        /// results live in resume_info, the status dictionary it builds, the files it writes and
        /// the log.
        /// </summary>
        private void RunCapture(UnitCapture.Definition capture, ref UnitCapture.ResumeInfo resume_info, Service.Data.IServer h7system)
        {
            // Each Checkpoint(n) call stores a location number that Checkpoint() reads back in
            // every error message below as "location". Keeping the numbers distinct when steps are
            // added keeps those messages pointing at one place.
            Checkpoint(0);

            if (capture == null)
            {
                throw new ArgumentNullException("Null capture object");
            }

            if (resume_info == null)
            {
                throw new ArgumentNullException("Null resume info");
            }

            // BaseOutputFolder and SanitizedTimeStamp build every output path, TimeStamp goes into
            // the log and SaveUCF, and LogFilename is reported at the end. A blank value in any of
            // them would only fail deep inside the loops, so the run is refused here instead.
            if (string.IsNullOrWhiteSpace(resume_info.LogFilename) || string.IsNullOrWhiteSpace(resume_info.BaseOutputFolder) ||
                string.IsNullOrWhiteSpace(resume_info.SanitizedTimeStamp) || string.IsNullOrWhiteSpace(resume_info.TimeStamp))
            {
                throw new ArgumentException("Error in resume info");
            }

            var v8version = Assembly.GetEntryAssembly().GetName().Version;

            var customer = m_H7System.Passport.Customer();

            // The two flags split DataToSave three ways: UnitConfigAndTIInventory sets both,
            // TIInventoryOnly sets only save_ti_data, and UnitConfigOnly sets only save_uc_data.
            // Any other value leaves both false, and the capture then aborts at the "Nothing to
            // capture" check.
            var save_ti_data = (capture.DataToSave == UnitCapture.Definition.DataToSaveType.UnitConfigAndTIInventory || capture.DataToSave == UnitCapture.Definition.DataToSaveType.TIInventoryOnly);
            var save_uc_data = (capture.DataToSave == UnitCapture.Definition.DataToSaveType.UnitConfigAndTIInventory || capture.DataToSave == UnitCapture.Definition.DataToSaveType.UnitConfigOnly);
            Checkpoint(1);
            // With a BaseOutputFolder of D:\Out, for example, current files go under
            // D:\Out\Current and archive files under D:\Out\Archive. Ring XML files go to a third
            // subfolder named after the SanitizedTimeStamp, so each run writes to its own folder.
            var output_base = resume_info.BaseOutputFolder;
            var output_base_current = resume_info.BaseOutputFolder + @"\" + @"Current";
            var output_base_archive = resume_info.BaseOutputFolder + @"\" + @"Archive";
            var output_base_trafficanalyzer = resume_info.BaseOutputFolder + @"\" + @"Traffic Analyzer" + @"\" + resume_info.SanitizedTimeStamp;
            Checkpoint(2);
            LogWriteSeperator();
            // ResumeCount is incremented only after this test, so the first run logs "Begin" with
            // its stored TimeStamp. Every later run of the same resume_info logs "Resuming" with
            // the current clock time.
            if (resume_info.ResumeCount > 0)
            {
                LogWriteLine("Resuming capture at " + DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss"), LogWriteTarget.Both);
            }
            else
            {
                LogWriteLine("Begin capture at " + resume_info.TimeStamp, LogWriteTarget.Both);
            }

            resume_info.ResumeCount++;

            // Get licences
            try
            {
                // MarkLicenced replaces the entity list with one whose nodes carry IsLicenced. Any
                // exception, including the null check below, is recorded only as a warning and the
                // capture carries on. Units on nodes left unlicensed are later skipped, not
                // failed.
                capture.EntityList = UnitCapture.Utility.MarkLicenced(capture.EntityList, h7system, m_LicenceCount);
                if (capture.EntityList == null)
                {
                    throw new Exception("null entity list returned");
                }
            }
            catch (Exception ex)
            {
                var a2 = resume_info.AddWarning("Error verifying licences: " + ex.Message, "", 0, 0);
                LogWriteLine("**** " + a2.Message, LogWriteTarget.File);
            }

            LogWriteSeperator();
            LogWriteLine("Capture attempt ID: " + resume_info.AttemptID, LogWriteTarget.File);
            LogWriteSeperator();

            LogWriteLine("**** Capture parameters ****", LogWriteTarget.Both);
            LogWriteLine("* Capture name: " + capture.Name, LogWriteTarget.Both);
            LogWriteLine("* Capture comments: " + capture.Comments, LogWriteTarget.Both);
            // Only node-level Checked flags are counted. A ring with 3 of 5 nodes checked plus
            // another ring with 1 checked gives 4, whether or not the network or ring itself is
            // checked.
            var total_nodes = capture.EntityList.Sum(net =>
                net.Rings.Sum(ring => ring.Nodes.Count(node => node.Checked)));
            LogWriteLine("* Number of nodes selected to capture: " + total_nodes.ToString(), LogWriteTarget.Both);
                LogWriteLine("* Write Traffic Analyzer inventory files: " + (save_ti_data ? "Yes" : "No"), LogWriteTarget.Both);
            if (save_ti_data)
            {
                LogWriteLine("  - Output folder: " + output_base_trafficanalyzer, LogWriteTarget.Both);
            }

            LogWriteLine("* Write Unit Configuration files: " + (save_uc_data ? "Yes" : "No"), LogWriteTarget.Both);
            if (save_uc_data)
            {
                LogWriteLine(" - Output folder (archive): " + output_base_archive, LogWriteTarget.Both);
            }
            if (save_uc_data)
            {
                LogWriteLine(" - Output folder (current): " + output_base_current, LogWriteTarget.Both);
            }
            LogWriteSeperator();
            Checkpoint(3);
            // The run closes the log and returns before any pass when no node is checked or
            // neither kind of output is wanted. ResumeCount has already been incremented by then.
            if (total_nodes == 0 || (!save_ti_data && !save_uc_data))
            {
                LogWriteLine("Nothing to capture, aborting", LogWriteTarget.Both);
                LogClose();
                return;
            }

            var sanitized_timestamp = resume_info.SanitizedTimeStamp;
            // The shared per-node status store, keyed by the capture definition's node objects.
            // Pass 0 fills it, and later passes, the loop condition, the ring-completion test and
            // the final summary all read it. Each CaptureStatus holds its own unit statuses keyed
            // by unit file name.
            var nodes = new Dictionary<UnitCapture.Node, CaptureStatus>();

            // Set only when cancellation or a queue state change is seen inside the unit loop. It
            // then breaks every enclosing loop in turn and selects the pause or cancel branch at
            // the end instead of the summary.
            var stop = false;

            // A disconnected or disabled unit is left to retry while its Attempts count is below
            // this value. On pass 1 (Attempts 1) it is retried, and on pass 2 (Attempts 2) it is
            // flagged Skip.
            const int max_attempts_disconnected = 2;

            // Holds one output Network per (network name, ring number) pair, so each ring's XML
            // file holds only that ring. The dictionary lives across passes, so a retry pass adds
            // units to the same ring and node objects that earlier passes created.
            var extnets = new Dictionary<Tuple<string,uint>, ExternalNetworkStructure.Network>();

            Checkpoint(4);

            // Updated as the walk descends, so every catch block can name the last network, ring,
            // node or unit it reached in its message.
            var last_element = "Main";

            // Because && binds tighter than ||, pass 0 always runs. Later passes run while pass <=
            // capture_MaxPasses and some tracked node both asks for a retry and has fewer than 5
            // attempts. With capture_MaxPasses of 3, for example, at most passes 0 to 3 run. The
            // loop also stops early once no node needs a retry.
            for (var pass = 0; pass == 0 || pass <= capture_MaxPasses && nodes.Any(kvp => kvp.Value.ShouldRetry() && kvp.Value.Attempts < 5); pass++)
            {
                Checkpoint(5);

                if (stop)
                {
                    break;
                }

                // Building the pass header is wrapped on its own, with its exceptions discarded,
                // so a failure while counting or logging it does not stop the pass from walking
                // the network.
                try
                {
                    last_element = "Capture " + pass.ToString();

                    LogWriteBlankLine();
                    LogWriteSeperator();

                    if (pass == 0)
                    {
                        LogWriteLine("**** Analyzing network... ****", LogWriteTarget.Both);
                    }
                    else if (pass == 1)
                    {
                        // Determine the total number of nodes to look at

                        var total_found_nodes = 0;
                        // A selected node already in nodes was registered by pass 0 and will be
                        // captured now, so it counts toward total_failed_nodes and adds its
                        // registered units to total_units_found. Those two counts produce the
                        // "Capturing N units in M nodes" line.
                        var total_failed_nodes = 0;
                        var total_skipped_nodes = 0;

                        var missed_nodes = new List<UnitCapture.NodePath>();
                        var total_units_found = 0;

                        foreach (var tempnet in capture.EntityList)
                        {
                            foreach (var tempring in tempnet.Rings)
                            {
                                foreach (var tempnode in tempring.Nodes.Where(n => n.Checked))
                                {
                                    total_found_nodes++;

                                    if (nodes.ContainsKey(tempnode))
                                    {
                                        total_failed_nodes++;
                                        total_units_found += nodes[tempnode].Units.Count;
                                        continue;
                                    }

                                    // A selected node not registered by pass 0 is counted as
                                    // skipped when its ring is complete. Without traffic data it
                                    // is also skipped when the node itself is complete. Otherwise
                                    // it was not found under the live root and is reported as
                                    // missing. With traffic data, completed nodes are revisited
                                    // (see the node loop), so NodesComplete is not consulted here.
                                    if (!resume_info.RingsComplete.Any(rp => rp.Network == tempnet.Name && rp.Ring == tempring.Number) &&
                                        (save_ti_data || !resume_info.NodesComplete.Any(np => np.Network == tempnet.Name && np.Ring == tempring.Number && np.Node == tempnode.Number)))
                                    {
                                        missed_nodes.Add(new UnitCapture.NodePath(tempnet.Name, tempring.Number, tempnode.Number));
                                    }
                                    else
                                    {
                                        total_skipped_nodes++;
                                    }
                                }
                            }
                        }

                        // Each missing node gets its own error alert at its path, so the summary
                        // can attribute it to its ring. They are also listed in the window,
                        // because nodes absent from the live tree cannot be captured until
                        // rediscovered.
                        if (missed_nodes.Any())
                        {
                            LogWriteLine("", LogWriteTarget.File);
                            LogWriteLine("**** Warning: " + missed_nodes.Count + " selected nodes not found in inventory:", LogWriteTarget.Both);
                            LogWriteLine("", LogWriteTarget.File);

                            foreach (var id in missed_nodes)
                            {
                                var a = resume_info.AddError("Node not found in inventory", id);
                                LogWriteLine("     " + a.Path.ToString(), LogWriteTarget.Both);
                            }

                            LogWriteLine("", LogWriteTarget.File);
                            LogWriteLine("**** If any of these nodes still exist, you must re-discover them before they can be captured.", LogWriteTarget.Both);
                            LogWriteLine("", LogWriteTarget.File);
                            LogWriteSeperator();
                        }

                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteLine(total_skipped_nodes.ToString() + " selected nodes already completed.", LogWriteTarget.Both);
                        LogWriteLine("Capturing " + total_units_found + " units in " + total_failed_nodes + " nodes...", LogWriteTarget.Both);
                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteSeperator();
                    }
                    else
                    {
                        // From pass 2 onward the header is just the pass number; no recount is
                        // done.
                        LogWriteLine("Capture attempt #" + pass.ToString(), LogWriteTarget.Both);
                    }

                    LogWriteSeperator();
                }
                catch { }

                // Declared outside the try so the walk below can reach it. A null root returns at
                // once from the whole method, skipping the remaining passes and the final summary.
                Service.Data.IPhysicalEntity root = null;
                Checkpoint(6);
                //
                // Loop through the live network to produce structure & capture data
                //
                try
                {
                    root = h7system.Root;
                    if (root == null)
                    {
                        return;
                    }

                    last_element = "Root";

                    var netring = new List<Tuple<INetwork, IRing, INode>>();

                    // Network loop

                    foreach (var Child1 in root.Children)
                    {
                        if (stop)
                        {
                            break;
                        }

                        // Children are key/value pairs whose values are filtered by interface, so
                        // only INetwork children are handled at this level and anything else is
                        // ignored.
                        if (Child1.Value is INetwork h7_network)
                        {
                            var on = "(unknown)";
                            var network_path = new UnitCapture.NodePath("", 0, 0);

                            try
                            {
                                Checkpoint(7);
                                last_element = "Network " + h7_network.DisplayName(true);

                                // Live networks are matched to the capture definition by Name. A
                                // network the definition does not list is skipped without creating
                                // any status or alert.
                                var cap_network = capture.EntityList.FirstOrDefault(n => n.Name == h7_network.Name);
                                if (cap_network == null)
                                {
                                    continue;
                                }

                                on = cap_network.Name;

                                // Display names are copied from the live objects back into the
                                // definition at each level. The final summary prints those copied
                                // names instead of querying the server again.
                                cap_network.DisplayName = h7_network.DisplayName(false);

                                network_path = new UnitCapture.NodePath(on, 0, 0);

                                if (pass > 0)
                                {
                                    // The network header appears only on capture passes, and only
                                    // when something under the network is selected. Pass 0 stays
                                    // quiet because it only registers nodes.
                                    if (cap_network.Checked || cap_network.Rings.Any(r => r.Checked || r.Nodes.Any(n => n.Checked)))
                                    {
                                        LogWriteBlankLine();
                                        LogWriteSeperator();
                                        LogWriteLine("- Current network: " + h7_network.DisplayNameShort(), LogWriteTarget.Both);
                                    }
                                }

                                // These folder names for the network, ring and node are combined
                                // with the unit file name later to build the archive and current
                                // configuration paths.
                                var network_dir_name = UnitCapture.Utility.GetFolderName(h7_network);

                                //... Ring loop

                                foreach (var Child2 in h7_network.Children)
                                {
                                    if (stop)
                                    {
                                        break;
                                    }

                                    if (Child2.Value is IRing h7_ring)
                                    {
                                        var ring_number = -1;
                                        var ring_path = new UnitCapture.NodePath(network_path);

                                        try
                                        {
                                            Checkpoint(8);
                                            // A ring recorded as complete by an earlier run or
                                            // pass is skipped entirely: no status, no file, no
                                            // log. This is what lets a resumed run avoid redoing
                                            // finished rings.
                                            if (resume_info.RingsComplete.Any(rp => rp.Network == cap_network.Name && rp.Ring == h7_ring.RingNo())) { continue; }

                                            last_element = "Ring " + h7_ring.DisplayName(true);

                                            // Rings are matched by number within the matched
                                            // network. A live ring the definition does not know is
                                            // skipped.
                                            var cap_ring = cap_network.Rings.FirstOrDefault(r => r.Number == h7_ring.RingNo());
                                            if (cap_ring == null)
                                            {
                                                continue;
                                            }
                                            Checkpoint(9);
                                            ring_number = cap_ring.Number;

                                            cap_ring.DisplayName = h7_ring.DisplayName(false);

                                            ring_path = new UnitCapture.NodePath(on, ring_number, 0);

                                            // dont_save is true when neither the network, the ring
                                            // nor any node in it is checked. Such a ring is passed
                                            // over on every pass, pass 0 included.
                                            var dont_save = (!cap_network.Checked && !cap_ring.Checked && !cap_ring.Nodes.Any(n => n.Checked));

                                            // retrying is true when no tracked node of this ring
                                            // still asks for a retry. On capture passes such a
                                            // ring is skipped; on pass 0 it is not, since the
                                            // status store is still being filled.
                                            var retrying = !nodes.Any(p => cap_ring.Nodes.Contains(p.Key) && p.Value.ShouldRetry());

                                            if (dont_save || (pass > 0 && retrying != false))
                                            {
                                                continue;
                                            }

                                            Checkpoint(10);

                                            if (pass > 0)
                                            {
                                                LogWriteSeperator();
                                                LogWriteLine("-- Current ring: " + h7_ring.DisplayName(false), LogWriteTarget.Both);
                                            }

                                            // Used only when this ring's output Network is first
                                            // created. Later passes reuse that object, so the ring
                                            // file name and LastUpdated keep the time of the first
                                            // visit.
                                            var capture_datetime = DateTime.Now;

                                            var v8ver = Assembly.GetEntryAssembly().GetName().Version;
                                            Checkpoint(11);

                                            ExternalNetworkStructure.Network intxNetwork = null;

                                            // The key pairs network name with ring number. Two
                                            // rings with the same number in different networks
                                            // therefore get separate output objects and separate
                                            // files.
                                            var key = Tuple.Create(cap_network.Name, (uint)cap_ring.Number);
                                            if (extnets.ContainsKey(key))
                                            {
                                                intxNetwork = extnets[key];
                                            }
                                            else
                                            {
                                                intxNetwork = new ExternalNetworkStructure.Network
                                                {
                                                    CompanyName = h7system.Passport.Customer(),
                                                    LastUpdated = capture_datetime,
                                                    VistaNETVersion = v8ver != null ? v8ver.ToString() : string.Empty
                                                };

                                                extnets.Add(key, intxNetwork);
                                            }
                                            Checkpoint(12);
                                            // The output ring is looked up by number inside its
                                            // Network and created at most once. Its Type comes
                                            // from GetNodeIDType on the ring ID and later picks
                                            // the file name prefix.
                                            ExternalNetworkStructure.Ring extRing = intxNetwork.Rings.FirstOrDefault(r => r.Number == cap_ring.Number);
                                            if (extRing == null)
                                            {
                                                extRing = new ExternalNetworkStructure.Ring
                                                {
                                                    ID = h7_ring.ID,
                                                    Number = h7_ring.RingNo(),
                                                    Alias = h7_ring.Alias,
                                                    Type = GetNodeIDType(h7_ring.ID),
                                                    Timestamp = capture_datetime
                                                };

                                                intxNetwork.Rings.Add(extRing);
                                            }

                                            var ring_dir_name = UnitCapture.Utility.GetFolderName(h7_ring, false);

                                            //... Node loop

                                            foreach (var Child3 in h7_ring.Children)
                                            {
                                                if (stop)
                                                {
                                                    break;
                                                }

                                                if (Child3.Value is INode h7_node)
                                                {
                                                    var node_number = -1;

                                                    var node_path = new UnitCapture.NodePath(ring_path);

                                                    Checkpoint(13);
                                                    CaptureStatus capstat = null;

                                                    try
                                                    {
                                                        // Without traffic data, nodes finished in an earlier
                                                        // run are skipped. With traffic data they are
                                                        // revisited, because the ring XML is built from
                                                        // output objects held only in memory for this run.
                                                        // Skipping them would leave those nodes out of the
                                                        // file.
                                                        if (!save_ti_data)
                                                        {
                                                            if (resume_info.NodesComplete.Any(np => np.Network == h7_network.Name && np.Ring == h7_ring.RingNo() && np.Node == h7_node.NodeNo())) continue;
                                                        }
                                                        last_element = "Node " + h7_node.DisplayName(true);
                                                        // Nodes are matched by number within the matched
                                                        // ring. A live node missing from the definition is
                                                        // ignored.
                                                        var cap_node = cap_ring.Nodes.FirstOrDefault(n => n.Number == h7_node.NodeNo());
                                                        if (cap_node == null)
                                                        {
                                                            continue;
                                                        }

                                                        node_number = cap_node.Number;

                                                        cap_node.DisplayName = h7_node.DisplayName(false);

                                                        node_path = new UnitCapture.NodePath(on, ring_number, node_number);

                                                        // have to skip some nodes for the traffic analyzer data to be fully populated

                                                        if (!cap_network.Checked && !cap_ring.Checked && !cap_node.Checked)
                                                        {
                                                            continue;
                                                        }
                                                        Checkpoint(14);
                                                        //... I need to know the node object on iteration #2 and above

                                                        if (!nodes.ContainsKey(cap_node))
                                                        {
                                                            // A node's Attempts starts at 0 when pass 0
                                                            // registers it and rises by one on each later visit.
                                                            // On pass n it is therefore n for a node seen every
                                                            // pass. The status object is the one kept in nodes,
                                                            // so later steps and passes see the changes.
                                                            capstat = new CaptureStatus();
                                                            nodes.Add(cap_node, capstat);

                                                            capstat.Attempts = 0;
                                                        }
                                                        else
                                                        {
                                                            capstat = nodes[cap_node];
                                                            capstat.Attempts++;
                                                        }

                                                        // The licence warning is written to the log on every
                                                        // visit, but it is added to resume_info only when
                                                        // Attempts is 0, that is on the registering pass.
                                                        // This keeps retries from piling up duplicate
                                                        // alerts.
                                                        if (!cap_node.IsLicenced)
                                                        {
                                                            var msg = "This node is selected to capture but is not covered by a Traffic Analyzer licence. To capture this node, please purchase more Traffic Analyzer licences.";
                                                            LogWriteLine("**** Warning: [" + node_path.ToString() + "] " + msg, LogWriteTarget.Both);
                                                            capstat.StatusText = msg;

                                                            if (capstat.Attempts == 0)
                                                            {
                                                                resume_info.AddWarning(msg, node_path);
                                                            }
                                                        }

                                                        // A null operational state counts as not normal. The
                                                        // node is still processed, and its units may later
                                                        // be skipped individually as disconnected or
                                                        // disabled.
                                                        if (h7_node.OperationalState == null || h7_node.OperationalState != EntityOperState.normal)
                                                        {
                                                            var msg =
                                                                "This node is disabled or unresponsive. Units under it may not be captured.";

                                                            LogWriteLine("**** Warning: [" + node_path.ToString() + "] " + msg, LogWriteTarget.Both);
                                                            capstat.StatusText = msg;

                                                            if (capstat.Attempts == 0)
                                                            {
                                                                resume_info.AddWarning(msg, node_path);
                                                            }
                                                        }

                                                        // Nodes that no longer ask for a retry, or that have
                                                        // reached 5 attempts, are left alone on this pass.
                                                        // They also skip the node status roll-up and the
                                                        // NodesComplete update below.
                                                        if (!capstat.ShouldRetry() || capstat.Attempts >= 5)
                                                        {
                                                            continue;
                                                        }

                                                        if (pass > 0)
                                                        {
                                                            LogWriteSeperator();
                                                            LogWriteLine("--- Current node: " + h7_node.DisplayName(false), LogWriteTarget.Both);
                                                        }
                                                        Checkpoint(15);
                                                        // get existing node to update or create new node to append to ring
                                                        ExternalNetworkStructure.Node curExtNode = extRing.Nodes.FirstOrDefault(n => (uint)n.Number == cap_node.Number);

                                                        // The output node is looked up by number in the ring
                                                        // and created only once. Retry passes therefore add
                                                        // units to the same node object instead of
                                                        // duplicating it.
                                                        if (curExtNode == null)
                                                        {
                                                            curExtNode = new ExternalNetworkStructure.Node
                                                            {
                                                                ID = h7_node.ID(),
                                                                Number = h7_node.NodeNo(),
                                                                Alias = h7_node.Alias,
                                                                RightNodeID = h7_node.RightNodeID,
                                                                MasterNodeID = h7_node.DefaultNodeTieID,
                                                                LeftStatus = h7_node.LeftNodeStatus(),
                                                                RightStatus = h7_node.RightStatus,
                                                                Timestamp = DateTime.Now
                                                            };

                                                            extRing.Nodes.Add(curExtNode);
                                                        }

                                                        // Node ties are rebuilt from the live node on every
                                                        // visit and replace the previous list. When
                                                        // GetNodeTies returns null, the earlier list is
                                                        // kept.
                                                        var node_ties = h7_node.GetNodeTies(h7_node.DefaultNodeTieID);

                                                        if (node_ties != null)
                                                        {
                                                            curExtNode.NodeTies = node_ties.Select(nti => new ExternalNetworkStructure.NodeTie
                                                            {
                                                                NodeID = curExtNode.ID,
                                                                UnitIdNear = (int)nti.UnitIdNear,
                                                                UnitIdFar = (int)nti.UnitIdFar,
                                                                PortIdNear = nti.PortIdNear,
                                                                PortIdFar = nti.PortIdFar
                                                            }).ToList();
                                                        }

                                                        var unit_OpticLeft = h7_node.LeftOpticUnit();
                                                        var unit_OpticRight = h7_node.RightOpticUnit();
                                                        var unit_SyncLeft = h7_node.LeftSyncUnit();
                                                        var unit_SyncRight = h7_node.RightSyncUnit();

                                                        // A side without its optic or sync unit records ID 0
                                                        // instead of failing the node.
                                                        curExtNode.LeftOpticID = unit_OpticLeft != null ? unit_OpticLeft.ID() : 0;
                                                        curExtNode.RightOpticID = unit_OpticRight != null ? unit_OpticRight.ID() : 0;
                                                        curExtNode.LeftSyncID = unit_SyncLeft != null ? unit_SyncLeft.ID() : 0;
                                                        curExtNode.RightSyncID = unit_SyncRight != null ? unit_SyncRight.ID() : 0;
                                                        Checkpoint(16);
                                                        var node_dir_name = UnitCapture.Utility.GetFolderName(h7_node, false);

                                                        // Collects the unit file names already given out in
                                                        // this node during this visit, and is passed to
                                                        // GetFileName with each unit. The resulting name
                                                        // also keys the unit's status, so a unit is matched
                                                        // to its earlier status by that name across passes.
                                                        var filenames_used = new List<string>();

                                                        //... Unit loop

                                                        foreach (var h7_unit in h7_node.GetUnits())
                                                        {
                                                            last_element = "Unit " + h7_unit.DisplayName(true);
                                                            Checkpoint(17);
                                                            // Cancellation is noticed here, once per unit. It is
                                                            // detected when the worker has a pending cancel,
                                                            // when the requested state or queue state is no
                                                            // longer Running, or when the queue is gone. stop
                                                            // then makes each enclosing loop break in turn.
                                                            if (bgwCapture.CancellationPending || m_CancelRequestedType != UnitCapture.Queue.State.Running || m_Queue == null || m_Queue.CurrentState != UnitCapture.Queue.State.Running)
                                                            {
                                                                stop = true;
                                                                break;
                                                            }

                                                            CaptureStatus.UnitStatus ustat = null;

                                                            try
                                                            {
                                                                if (h7_unit == null) continue;

                                                                // Every unit waits a little before it is handled: 10
                                                                // ms on pass 0 and 100 ms on capture passes.
                                                                var retry_delay = pass == 0 ? 10 : 100;
                                                                Thread.Sleep(retry_delay);

                                                                // Old filename used for Traffic Analyzer data
                                                                var old_file_name = UnitCapture.Utility.GetFileName(h7_unit, filenames_used, false);
                                                                filenames_used.Add(old_file_name);

                                                                try
                                                                {
                                                                    // Despite their names, both counters count unit
                                                                    // statuses across all tracked nodes: ones asking for
                                                                    // a retry and ones marked successful. Three
                                                                    // successful units and seven still to retry, for
                                                                    // example, report (3, 10). Failures here are
                                                                    // discarded so progress reporting cannot break the
                                                                    // unit.
                                                                    var nodes_todo = 0;
                                                                    var nodes_finished = 0;

                                                                    foreach (var n in nodes)
                                                                    {
                                                                        foreach (var u in n.Value.Units)
                                                                        {
                                                                            if (u.Value.ShouldRetry()) nodes_todo++;
                                                                            if (u.Value.IsSuccess()) nodes_finished++;
                                                                        }
                                                                    }

                                                                    bgwCapture.ReportProgress(0, Tuple.Create(nodes_finished, nodes_finished + nodes_todo));
                                                                }
                                                                catch { }
                                                                Checkpoint(18);
                                                                var unit_name = h7_unit.DisplayName(true);

                                                                // The unit status is keyed by file name within its
                                                                // node. It starts at Attempts 0 on pass 0 and rises
                                                                // by one on each later pass, so Attempts == 1 below
                                                                // marks the first real capture attempt.
                                                                if (capstat.Units.ContainsKey(old_file_name))
                                                                {
                                                                    ustat = capstat.Units[old_file_name];
                                                                    ustat.Attempts++;
                                                                }
                                                                else
                                                                {
                                                                    ustat = new CaptureStatus.UnitStatus();
                                                                    capstat.Units.Add(old_file_name, ustat);

                                                                    ustat.Attempts = 0;
                                                                }
                                                                // Pass 0 stops here for every unit, after
                                                                // registering its status. Capture work happens only
                                                                // on later passes, and only for units still asking
                                                                // for a retry.
                                                                if (pass > 0 && ustat.ShouldRetry())
                                                                {
                                                                    Checkpoint(19);

                                                                    // Units under an unlicensed node are flagged Skip at
                                                                    // once, so they stop asking for retries and are
                                                                    // listed as skipped in the summary.
                                                                    if (!cap_node.IsLicenced)
                                                                    {
                                                                        ustat.SetStatusText("Unit is on unlicenced node.");
                                                                        ustat.Flag = CaptureStatus.StatusFlag.Skip;
                                                                        continue;
                                                                    }
                                                                    LogWriteSeperator();
                                                                    LogWriteLine("---- Current unit: " + unit_name, LogWriteTarget.Both);

                                                                    var ucf_succcess = false;
                                                                    var ti_success = false;

                                                                    // A serial number that PackSerialNumber rejects
                                                                    // leaves the packed value at 0, and the capture goes
                                                                    // on. The raw text is read again only for the
                                                                    // message, inside its own guard, because reading it
                                                                    // may also throw.
                                                                    var serial_number = 0ul;
                                                                    try
                                                                    {
                                                                        serial_number = Static.PackSerialNumber(h7_unit.SerialNumber);
                                                                    }
                                                                    catch
                                                                    {
                                                                        var sss = "";
                                                                        try
                                                                        {
                                                                            sss = h7_unit.SerialNumber;
                                                                        }
                                                                        catch
                                                                        {
                                                                        }

                                                                        // The invalid-serial warning is recorded only on the
                                                                        // first capture attempt. StatusText is filled only
                                                                        // when it is still blank, so an earlier message is
                                                                        // not overwritten.
                                                                        if (ustat.Attempts == 1)
                                                                        {
                                                                            var m2 = resume_info.AddWarning("Invalid serial number [" + sss + "] for this unit [" + unit_name + "]", node_path);
                                                                            LogWriteLine("**** " + m2.Message, LogWriteTarget.Both);
                                                                            if (string.IsNullOrWhiteSpace(ustat.StatusText)) { ustat.SetStatusText(m2.Message); }
                                                                        }
                                                                    }
                                                                    Checkpoint(30);
                                                                    // Attempts 1 on pass 1 logs "skipping for now" and
                                                                    // leaves the unit to retry. Attempts 2 on pass 2
                                                                    // reaches max_attempts_disconnected and flags it
                                                                    // Skip. Either way no data is read this pass.
                                                                    if (!h7_unit.IsConnected())
                                                                    {
                                                                        if (ustat.Attempts >= max_attempts_disconnected)
                                                                        {
                                                                            var msg = "Unit disconnected; reached max " + max_attempts_disconnected + " attempts.";
                                                                            ustat.SetStatusText(msg);
                                                                            LogWriteLine("**** " + msg + " [" + unit_name + "]", LogWriteTarget.Both);

                                                                            ustat.Flag = CaptureStatus.StatusFlag.Skip;
                                                                        }
                                                                        else
                                                                        {
                                                                            LogWriteLine("**** Unit disconnected, skipping for now. [" + unit_name + "]", LogWriteTarget.Both);
                                                                            ustat.SetStatusText("Unit disconnected");
                                                                        }
                                                                        continue;
                                                                    }
                                                                    Checkpoint(31);
                                                                    // A null, disabled or unknown operational state
                                                                    // follows the same two-attempt rule as a
                                                                    // disconnected unit.
                                                                    if (h7_unit.OperationalState == null || h7_unit.OperationalState == EntityOperState.disabled || h7_unit.OperationalState == EntityOperState.unknown)
                                                                    {
                                                                        if (ustat.Attempts >= max_attempts_disconnected)
                                                                        {
                                                                            var msg = "Unit disabled; reached max " + max_attempts_disconnected + " attempts.";
                                                                            ustat.SetStatusText(msg);
                                                                            LogWriteLine("**** " + msg + " [" + unit_name + "]", LogWriteTarget.Both);

                                                                            ustat.Flag = CaptureStatus.StatusFlag.Skip;
                                                                        }
                                                                        else
                                                                        {
                                                                            LogWriteLine("**** Unit is disabled, skipping for now. [" + unit_name + "]", LogWriteTarget.Both);
                                                                            ustat.SetStatusText("Unit disabled");
                                                                        }
                                                                        continue;
                                                                    }

                                                                    // Testing mode does not stop the capture. It logs a
                                                                    // warning on every attempt but records the alert and
                                                                    // status text only on the first.
                                                                    if (h7_unit.OperationalState == EntityOperState.testing)
                                                                    {
                                                                        var m = "This unit is set to testing mode. Saved data may not be valid. [" + unit_name + "]";
                                                                        LogWriteLine("**** Warning: " + m, LogWriteTarget.Both);

                                                                        if (ustat.Attempts == 1)
                                                                        {
                                                                            resume_info.AddWarning(m, node_path);
                                                                            ustat.SetStatusText(m);
                                                                        }
                                                                    }
                                                                    Checkpoint(32);

                                                                    var used_for_traffic = h7_unit.UsedForTraffic;

                                                                    // A unit needs data only when configuration files
                                                                    // are wanted, or when traffic data is wanted and the
                                                                    // unit is used for traffic. Otherwise it is marked
                                                                    // Skip with "No data needed" and never retried.
                                                                    if (!save_uc_data && (!save_ti_data || !used_for_traffic))
                                                                    {
                                                                        LogWriteLine("**** No data needed for this unit. [" + unit_name + "]", LogWriteTarget.Both);
                                                                        ustat.SetStatusText("No data needed");
                                                                        ustat.Flag = CaptureStatus.StatusFlag.Skip;
                                                                        continue;
                                                                    }

                                                                    // Built fresh on every attempt and attached to the
                                                                    // output node only after the unit fully succeeds. A
                                                                    // failed attempt therefore leaves no partial unit in
                                                                    // the ring file.
                                                                    var extUnit = new ExternalNetworkStructure.Unit
                                                                    {
                                                                        ID = h7_unit.ID(),
                                                                        Alias = h7_unit.Alias,
                                                                        Type = h7_unit.ModelName,
                                                                        TypeID = h7_unit.TypeID(),
                                                                        Address = h7_unit.Address,
                                                                        Subpath = h7_unit.Subpath,
                                                                        Option = (byte)h7_unit.Option(),
                                                                        SerialNumber = serial_number,
                                                                        Side = h7_unit.Side,
                                                                        Version = (short)h7_unit.Version(),
                                                                        UsedForTM = used_for_traffic
                                                                    };

                                                                    Checkpoint(33);
                                                                    // Only nonzero path elements are kept, and their IDs
                                                                    // are renumbered from 0. For example [5, 0, 7]
                                                                    // becomes {ID 0: 5} and {ID 1: 7}.
                                                                    var pathel = h7_unit.PathElements();
                                                                    if (pathel != null)
                                                                    {
                                                                        var n = 0;
                                                                        for (var i = 0; i <= pathel.GetUpperBound(0); i++)
                                                                        {
                                                                            var pe = (int)pathel.GetValue(i);
                                                                            if (pe != 0)
                                                                            {
                                                                                extUnit.PathElements.Add(new ExternalNetworkStructure.PathElement {ID = n++, Value = pe});
                                                                            }
                                                                        }
                                                                    }
                                                                    Checkpoint(34);

                                                                    List<InventoryItem> value_list = null;

                                                                    try
                                                                    {
                                                                        // The argument is true when only traffic data is
                                                                        // wanted. A failure is recorded as a warning with
                                                                        // the unit name, and the unit still goes on to the
                                                                        // save steps.
                                                                        h7_unit.CreateAllData(!save_uc_data);
                                                                    }
                                                                    catch (Exception ex)
                                                                    {
                                                                        var m4 = resume_info.AddWarning("Warning: error occurred getting data for this unit: " + ex.Message + "[" + unit_name + "]"
                                                                            , node_path);
                                                                        LogWriteLine("**** " + m4.Message, LogWriteTarget.Both);
                                                                        ustat.SetStatusText(m4.Message);
                                                                    }
                                                                    catch { }
                                                                    Checkpoint(35);

                                                                    if (save_uc_data) //~ Optimization: Only save UCF files if specified
                                                                    {
                                                                        // A local unit contributes every group, while other
                                                                        // units contribute only groups flagged NMS.
                                                                        var unit_is_local = h7_unit.IsLocal();

                                                                        Checkpoint(36);

                                                                        Func<IDatapoint, bool> dpIsRW = _dp =>
                                                                        {
                                                                            var access = _dp.Access;
                                                                            return true;
                                                                        };

                                                                        // Each datapoint yields one InventoryItem per array
                                                                        // element (NumberOfItems of them). GroupIndex is
                                                                        // counted among the groups that passed the filter,
                                                                        // and DatapointIndex within its group. The query is
                                                                        // deferred, so it is enumerated once by Count() and
                                                                        // again by ToList() below.
                                                                        var ucf_list = h7_unit.Groups()
                                                                           .Where(g => g.NMS || unit_is_local)
                                                                           .Select((value, index) => new { value, index })
                                                                           .SelectMany(datagroup => datagroup.value.Datapoints
                                                                           .Select((value, index) => new { value, index }), (datagroup, datapoint) => new { datagroup, datapoint })
                                                                           .Where(a => dpIsRW(a.datapoint.value))
                                                                           .SelectMany(a => Enumerable.Range(0, a.datapoint.value.NumberOfItems),
                                                                            (a, i) => new InventoryItem
                                                                               {
                                                                                   GroupIndex = a.datagroup.index,
                                                                                   DatapointIndex = a.datapoint.index,
                                                                                   ArrayIndex = i,
                                                                                   GroupName = a.datagroup.value.Name,
                                                                                   DatapointName = a.datapoint.value.Name,
                                                                                   Value = a.datapoint.value.Value(i)
                                                                               });

                                                                        LogWriteLine("Got " + ucf_list.Count() + " unit configuration datapoints", LogWriteTarget.File);

                                                                        // Both paths are built from the network, ring and
                                                                        // node folder names plus the unit file name with a
                                                                        // .vux extension. The archive name also takes the
                                                                        // sanitized timestamp, so each run gets its own
                                                                        // archive copy.
                                                                        var current_filename = UnitCapture.Utility.GetCurrentFilename(network_dir_name, ring_dir_name, node_dir_name, old_file_name) + ".vux";
                                                                        var archive_filename = UnitCapture.Utility.GetArchiveFilename(false, network_dir_name, ring_dir_name, node_dir_name, old_file_name, sanitized_timestamp) + ".vux";

                                                                        var current_path = output_base_current + @"\" + current_filename;
                                                                        var archive_path = output_base_archive + @"\" + archive_filename;

                                                                        Checkpoint(37);
                                                                        // The file is written to the archive path first.
                                                                        // Only after that succeeds is it copied over the
                                                                        // current path, so the current folder gets a copy of
                                                                        // a file that was fully written.
                                                                        var ret2 = SaveUCF(h7_unit, ucf_list.ToList(), archive_path, resume_info.TimeStamp);
                                                                        ucf_succcess = ret2.Success;

                                                                        if (ucf_succcess)
                                                                        {
                                                                            Checkpoint(38);
                                                                            try
                                                                            {
                                                                                LogWriteLine("**** UCF: Wrote " + archive_path, LogWriteTarget.File);

                                                                                // An existing current file is moved to the archive
                                                                                // before being overwritten. The target directory is
                                                                                // then created, since Directory.Create does nothing
                                                                                // when it already exists, and the archive file is
                                                                                // copied over with overwrite enabled.
                                                                                if (new FileInfo(current_path).Exists)
                                                                                {
                                                                                    UnitCapture.Utility.MoveToArchive(output_base, current_filename, true);
                                                                                }

                                                                                new FileInfo(current_path).Directory.Create();

                                                                                File.Copy(archive_path, current_path, true);

                                                                                LogWriteLine("**** UCF: Copied to " + current_filename, LogWriteTarget.File);

                                                                                if (ret2.Warning)
                                                                                {
                                                                                    var m3 = resume_info.AddWarning(ret2.Message + " [" + unit_name + "]", node_path);
                                                                                    LogWriteLine("**** " + m3.Message, LogWriteTarget.Both);

                                                                                    if (string.IsNullOrWhiteSpace(ustat.StatusText)) { ustat.SetStatusText(m3.Message); }
                                                                                }
                                                                            }
                                                                            catch (Exception ex)
                                                                            {
                                                                                // A failure while archiving or copying the current
                                                                                // file marks the whole configuration save as failed.
                                                                                // The message is replaced so the error below names
                                                                                // the current-folder step.
                                                                                ret2.Success = false;
                                                                                ucf_succcess = false;

                                                                                ret2.Message = "UCF: [" + unit_name
                                                                                          + "] Couldn't write to Current Config folder: " + ex.GetType() + ": " + ex.Message;
                                                                            }
                                                                        }

                                                                        if (!ucf_succcess)
                                                                        {
                                                                            Checkpoint(39);
                                                                            LogWriteLine("**** Error: [" + unit_name + "] " + ret2.Message, LogWriteTarget.Both);

                                                                            ustat.SetStatusText(ret2.Message);

                                                                            // The error is logged and set as status text on
                                                                            // every failed attempt, but added to resume_info
                                                                            // only on the first capture attempt, to avoid
                                                                            // duplicate alerts across retries.
                                                                            if (ustat.Attempts == 1)
                                                                            {
                                                                                resume_info.AddError(ret2.Message, node_path);
                                                                            }
                                                                        }
                                                                    }
                                                                    Checkpoint(40);
                                                                    if (save_ti_data) //~ Optimization: Only save Traffic Analyzer files if specified
                                                                    {
                                                                        try
                                                                        {
                                                                            // Unlike the configuration query, groups are
                                                                            // numbered before filtering by UsedForTraffic, so
                                                                            // GroupIndex is the unit's own group position. The
                                                                            // items come out in group order, which the grouping
                                                                            // loop below relies on.
                                                                            value_list = h7_unit.Groups()
                                                                                .Select((value, index) => new { value, index })
                                                                                .Where(datagroup => datagroup.value.UsedForTraffic)
                                                                                .SelectMany(datagroup => datagroup.value.Datapoints
                                                                                .Select((value, index) => new { value, index }), (datagroup, datapoint) => new { datagroup, datapoint })
                                                                                .SelectMany(a => Enumerable.Range(0, a.datapoint.value.NumberOfItems), 
                                                                                    (a, i) => new InventoryItem
                                                                                    {
                                                                                        GroupIndex = a.datagroup.index,
                                                                                        DatapointIndex = a.datapoint.index,
                                                                                        ArrayIndex = i,
                                                                                        GroupName = a.datagroup.value.Name,
                                                                                        DatapointName = a.datapoint.value.Name,
                                                                                        Value = a.datapoint.value.Value(i)
                                                                                    }).ToList();
                                                                            LogWriteLine("Got " + value_list.Count() + " traffic analyser datapoints", LogWriteTarget.File);

                                                                            var last_group = -1;

                                                                            // Items are ordered by group, so each run of equal
                                                                            // GroupIndex values becomes one output group. For
                                                                            // indexes [0, 0, 2]: i=0 opens group 0, and the
                                                                            // inner loop adds items 0 and 1 and stops at i=2.
                                                                            // The decrement sets i to 1, so the outer i++ lands
                                                                            // on 2 and opens group 2.
                                                                            for (var i = 0; i < value_list.Count; i++)
                                                                            {
                                                                                var ext_grp = new ExternalNetworkStructure.Group();

                                                                                // Preliminary list addition when Group # increments (specifically matching initial group #)
                                                                                if (last_group != value_list[i].GroupIndex)
                                                                                {
                                                                                    last_group = value_list[i].GroupIndex;

                                                                                    ext_grp = new ExternalNetworkStructure.Group
                                                                                    {
                                                                                        ID = value_list[i].GroupIndex,
                                                                                        Name = value_list[i].GroupName
                                                                                    };

                                                                                    extUnit.Groups.Add(ext_grp);
                                                                                }

                                                                                try
                                                                                {
                                                                                    var got_any = false;
                                                                                    // it increments again before recording
                                                                                    for (; i < value_list.Count && last_group == value_list[i].GroupIndex; i++)
                                                                                    {
                                                                                        // Adds the datapoints to the last created Group set
                                                                                        ext_grp.Datapoints.Add(new ExternalNetworkStructure.Datapoint
                                                                                        {
                                                                                            Index = value_list[i].DatapointIndex,
                                                                                            ArrayIndex = value_list[i].ArrayIndex,
                                                                                            Name = value_list[i].DatapointName,
                                                                                            Value = value_list[i].Value == null ? string.Empty : value_list[i].Value
                                                                                        });

                                                                                        got_any = true;
                                                                                    }

                                                                                    if (got_any)
                                                                                    {
                                                                                        // The inner loop leaves i on the first item of the
                                                                                        // next group, or at Count. Stepping back one means
                                                                                        // the outer loop's i++ returns to that item instead
                                                                                        // of skipping it.
                                                                                        if (i == value_list.Count || last_group != value_list[i].GroupIndex)
                                                                                        {
                                                                                            --i;
                                                                                        }
                                                                                    }
                                                                                }
                                                                                catch { }
                                                                            }
                                                                        }
                                                                        catch { }

                                                                        // Set after the block runs, including when its
                                                                        // guarded steps throw. Traffic success therefore
                                                                        // depends on reaching this point.
                                                                        ti_success = true;
                                                                    }
                                                                    Checkpoint(41);

                                                                    // A unit is marked Success only when every kind of
                                                                    // output that was asked for succeeded. Its traffic
                                                                    // data joins the output node only when traffic data
                                                                    // is being saved.
                                                                    if (!save_uc_data || ucf_succcess)
                                                                    {
                                                                        if (!save_ti_data || ti_success)
                                                                        {
                                                                            if (save_ti_data)
                                                                            {
                                                                                curExtNode.Units.Add(extUnit);
                                                                            }

                                                                            ustat.Flag = CaptureStatus.StatusFlag.Success;
                                                                        }
                                                                    }
                                                                }
                                                            }
                                                            catch (Exception ex)
                                                            {
                                                                // A unit-level exception is logged to the file with
                                                                // the last element and location. The unit keeps
                                                                // asking for a retry unless it has 5 or more
                                                                // attempts, in which case it is flagged Fail. If
                                                                // ustat was never assigned, only the log line is
                                                                // written.
                                                                LogWriteLine("**** " + last_element + " error, location " + Checkpoint() + ", message: " + ex.Message, LogWriteTarget.File);
                                                                if (ustat != null)
                                                                {
                                                                    ustat.SetStatusText("Error: " + ex.Message);

                                                                    if (ustat.Attempts >= 5)
                                                                    {
                                                                        LogWriteLine("**** This unit has reach the maximum number of attempts. [" + last_element + "]", LogWriteTarget.File);

                                                                        ustat.Flag = CaptureStatus.StatusFlag.Fail;
                                                                    }
                                                                }
                                                            }
                                                        }
                                                        Checkpoint(50);
                                                        // On pass 0 the node's units have just been
                                                        // registered, so no node result is worked out and
                                                        // nothing is marked complete.
                                                        if (pass == 0) { continue; }
                                                        // At 5 attempts, every unit still asking for a retry
                                                        // is forced to Fail. A node with no registered units
                                                        // is forced to Skip, so the pass loop stops counting
                                                        // it as pending.
                                                        if (capstat.Attempts >= 5)
                                                        {
                                                            foreach (var ustat in capstat.Units.Where(u => u.Value.ShouldRetry()))
                                                            {
                                                                ustat.Value.Flag = CaptureStatus.StatusFlag.Fail;
                                                            }

                                                            if (capstat.Units.Count == 0)
                                                            {
                                                                capstat.Flag = CaptureStatus.StatusFlag.Skip;
                                                            }
                                                        }
                                                        // The node result is decided only when no unit needs
                                                        // a retry. Any Fail makes the node Fail. All Skip
                                                        // makes it Skip. Otherwise it is Success, with a
                                                        // note when some units were skipped. A node with
                                                        // units still pending keeps its earlier flag.
                                                        var any_retry = capstat.Units.Any(u => u.Value.ShouldRetry());
                                                        Checkpoint(51);
                                                        if (capstat.Units.Count > 0)
                                                        {
                                                            // Put the Node as failed if ANY of the units failed
                                                            if (!any_retry)
                                                            {
                                                                var has_failures = capstat.Units.Any(u => u.Value.Flag == CaptureStatus.StatusFlag.Fail);
                                                                var all_skipped = capstat.Units.All(u => u.Value.Flag == CaptureStatus.StatusFlag.Skip);
                                                                var has_skipped = capstat.Units.Any(u => u.Value.Flag == CaptureStatus.StatusFlag.Skip);

                                                                if (has_failures)
                                                                {
                                                                    capstat.Flag = CaptureStatus.StatusFlag.Fail;
                                                                    capstat.StatusText = "Some units in this node failed to capture.";
                                                                }
                                                                else if (all_skipped)
                                                                {
                                                                    capstat.Flag = CaptureStatus.StatusFlag.Skip;
                                                                    capstat.StatusText = "No units were captured in this node.";
                                                                }
                                                                else
                                                                {
                                                                    capstat.Flag = CaptureStatus.StatusFlag.Success;

                                                                    if (has_skipped)
                                                                    {
                                                                        capstat.StatusText = "Some units in this node were skipped.";
                                                                    }
                                                                }
                                                            }
                                                        }
                                                        Checkpoint(52);
                                                        LogWriteSeperator();

                                                        switch (capstat.Flag)
                                                        {
                                                            case CaptureStatus.StatusFlag.Success: LogWriteLine("*** Node finished.", LogWriteTarget.Both); break;

                                                            case CaptureStatus.StatusFlag.Skip: LogWriteLine("*** Node skipped", LogWriteTarget.Both); break;

                                                            case CaptureStatus.StatusFlag.Fail: LogWriteLine("*** Node failed", LogWriteTarget.Both); break;

                                                            case CaptureStatus.StatusFlag.Retry: LogWriteLine("*** Node not completed, flagged to retry", LogWriteTarget.Both); break;
                                                        }

                                                        if (!string.IsNullOrWhiteSpace(capstat.StatusText)) { LogWriteLine("*** " + capstat.StatusText, LogWriteTarget.Both); }
                                                        // Nodes whose status no longer asks for a retry are
                                                        // recorded as complete. A resumed run without
                                                        // traffic data then skips them, and pass 1 counts
                                                        // them as already done.
                                                        if (!capstat.ShouldRetry())
                                                        {
                                                            resume_info.NodesComplete.Add(node_path);
                                                        }

                                                        LogWriteSeperator();
                                                        LogWriteBlankLine();
                                                    }
                                                    catch (Exception ex)
                                                    {
                                                        // A node-level error is written to the status text
                                                        // and log. It becomes an error alert and a Fail flag
                                                        // only at 5 or more attempts. Before that the node
                                                        // stays eligible for the next pass, and its siblings
                                                        // go on. Exceptions while reporting are discarded.
                                                        try
                                                        {
                                                            var m5 = last_element + " error, location " + Checkpoint() + ", message: " + ex.Message;
                                                            if (capstat != null)
                                                            {
                                                                capstat.StatusText = m5;

                                                                if (capstat.Attempts >= 5)
                                                                {
                                                                    var m3 = resume_info.AddError("This node has reach the maximum number of attempts. " + m5, node_path);

                                                                    capstat.Flag = CaptureStatus.StatusFlag.Fail;

                                                                    LogWriteLine("**** " + m3.Message, LogWriteTarget.File);
                                                                }
                                                                else
                                                                {
                                                                    LogWriteLine("**** " + m5, LogWriteTarget.File);
                                                                }
                                                            }
                                                        }
                                                        catch { }
                                                    }
                                                }
                                            }

                                            // Pass 0 never writes ring files or marks rings
                                            // complete, since no unit has been captured yet.
                                            if (pass == 0) { continue; }

                                            Checkpoint(53);
                                            //
                                            // Success?
                                            //

                                            var ring_retry = nodes.Any(p => cap_ring.Nodes.Contains(p.Key) && p.Value.ShouldRetry());

                                            if (!ring_retry)
                                            {
                                                //
                                                // Write file for this ring
                                                //
                                                if (save_ti_data)
                                                {
                                                    Checkpoint(54);
                                                    // The file name is a prefix ("G" when the output
                                                    // ring type equals the T1Path value, otherwise "R"),
                                                    // then the ring number and customer, then the year,
                                                    // month, day, hour, minute and second of
                                                    // LastUpdated, joined by underscores. The numbers
                                                    // are not zero-padded.
                                                    var ring_slave = extRing.Type == (uint)PathType.T1Path;
                                                    var prefix = ring_slave ? "G" : "R";

                                                    var file_path = output_base_trafficanalyzer + @"\" + string.Format(prefix + "{0}_{1}_{2}_{3}_{4}_{5}_{6}_{7}.xml",
                                                            extRing.Number, customer, intxNetwork.LastUpdated.Date.Year, intxNetwork.LastUpdated.Date.Month, intxNetwork.LastUpdated.Date.Day,
                                                            intxNetwork.LastUpdated.TimeOfDay.Hours, intxNetwork.LastUpdated.TimeOfDay.Minutes, intxNetwork.LastUpdated.TimeOfDay.Seconds);

                                                    // The whole per-ring output Network is written, with
                                                    // every unit that succeeded in this run across all
                                                    // passes. This happens at most once per ring per
                                                    // run, because the ring is then marked complete and
                                                    // skipped afterwards.
                                                    SerializeRing(intxNetwork, file_path);
                                                }
                                                Checkpoint(55);
                                                // The ring is added to RingsComplete, and its
                                                // individual node entries are then removed, since
                                                // the ring entry already covers them.
                                                resume_info.RingsComplete.Add(new UnitCapture.RingPath(cap_network.Name, cap_ring.Number));

                                                resume_info.NodesComplete.RemoveAll(np => np.Network == cap_network.Name && np.Ring == cap_ring.Number);
                                            }
                                        }
                                        catch (Exception ex)
                                        {
                                            // A ring-level error is recorded against the ring's
                                            // path and the walk moves on to the next ring. The
                                            // ring stays incomplete and may be revisited on the
                                            // next pass.
                                            try
                                            {
                                                var m = resume_info.AddError(last_element + " error, location " + Checkpoint() + ", message: " + ex.Message, ring_path);
                                                LogWriteLine("**** " + m.Message, LogWriteTarget.Both);
                                            }
                                            catch { }
                                        }
                                    }
                                }
                            }
                            catch (Exception ex)
                            {
                                // A network-level error is recorded against the network path, and
                                // the walk moves on to the next live network.
                                try
                                {
                                    var m = resume_info.AddError(last_element + " error, location " + Checkpoint() + ", message: " + ex.Message, network_path);
                                    LogWriteLine("**** " + m.Message, LogWriteTarget.Both);
                                }
                                catch { }
                            }
                        }
                    }

                    Checkpoint(60);
                    // If pass 0 registered no node, an error is raised here. The pass loop
                    // condition then ends the run, because no node exists to retry.
                    if (pass == 0 && !nodes.Any())
                    {
                        var a = resume_info.AddError("No selected nodes were found. You may need to rediscover your network or change the selection of nodes in the capture properties.", "", 0, 0);

                        LogWriteBlankLine();
                        LogWriteSeperator();
                        LogWriteLine("**** " + a.Message, LogWriteTarget.Both);
                        LogWriteSeperator();
                        LogWriteBlankLine();
                    }
                    if (pass > 0)
                    {
                        // num_reached_max counts nodes marked successful, and num_need_retry
                        // counts those still asking for a retry. The waiting message appears only
                        // when another pass may follow.
                        var num_reached_max = nodes.Count(kvp => kvp.Value.IsSuccess());
                        var num_need_retry = nodes.Count(kvp => kvp.Value.ShouldRetry());

                        LogWriteBlankLine();
                        LogWriteBlankLine();
                        LogWriteSeperator();
                        LogWriteLine("Finished " + num_reached_max + " of " + nodes.Count + " nodes. ", LogWriteTarget.Both);

                        if (num_need_retry > 0)
                        {
                            LogWriteSeperator();
                            LogWriteLine("Retrying " + num_need_retry + " nodes in 5 seconds...", LogWriteTarget.Both);
                            // Waits five seconds before the next pass, giving disconnected or
                            // disabled units time to come back.
                            Thread.Sleep(5000);
                        }

                        LogWriteSeperator();
                        LogWriteBlankLine();
                    }

                }
                catch (Exception ex)
                {
                    // Any error that escapes the network walk is recorded with an empty path, so
                    // it appears under the miscellaneous alerts in the summary. The pass loop then
                    // continues.
                    try
                    {
                        var m = resume_info.AddError(last_element + " error, location " + Checkpoint() + ", message: " + ex.Message, "", 0, 0);
                        LogWriteLine("**** " + m.Message, LogWriteTarget.Both);
                    }
                    catch { }
                }

            }
            try
            {
                // The summary runs only when the loop ended without cancellation. Each node or
                // unit whose flag is still Undefined becomes Fail. A node with any failed unit is
                // also set to Fail, even if its own roll-up said otherwise.
                if (!stop)
                {
                    Checkpoint(70);
                    // Anything not finished at this point is failed:

                    foreach (var kvp in nodes)
                    {
                        if (kvp.Value.Flag == CaptureStatus.StatusFlag.Undefined)
                        {
                            kvp.Value.Flag = CaptureStatus.StatusFlag.Fail;
                        }

                        foreach (var u in kvp.Value.Units)
                        {
                            if (u.Value.Flag == CaptureStatus.StatusFlag.Undefined)
                            {
                                u.Value.Flag = CaptureStatus.StatusFlag.Fail;
                            }

                            if (u.Value.Flag == CaptureStatus.StatusFlag.Fail)
                            {
                                kvp.Value.Flag = CaptureStatus.StatusFlag.Fail;
                            }
                        }
                    }

                    Checkpoint(71);

                    // These totals and alert counts cover every tracked node and every alert in
                    // resume_info, including alerts carried over from earlier resumed runs.
                    var total_units_captured = nodes.Sum(n => n.Value.Units.Count(u => u.Value.Flag == CaptureStatus.StatusFlag.Success));
                    var total_units_skipped = nodes.Sum(n => n.Value.Units.Count(u => u.Value.Flag == CaptureStatus.StatusFlag.Skip));
                    var total_units_failed = nodes.Sum(n => n.Value.Units.Count(u => u.Value.Flag == CaptureStatus.StatusFlag.Fail));

                    var total_alerts_warn = resume_info.Alerts.Count(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Warning);
                    var total_alerts_error = resume_info.Alerts.Count(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Error);

                    Checkpoint(72);
                    LogWriteBlankLine();
                    LogWriteBlankLine();
                    LogWriteBlankLine();
                    LogWriteBlankLine();
                    LogWriteSeperator();
                    LogWriteLine("", LogWriteTarget.File);
                    LogWriteLine("**** Capture finished ****", LogWriteTarget.Window);
                    LogWriteLine("         Capture summary         ", LogWriteTarget.File);
                    LogWriteLine("", LogWriteTarget.File);
                    LogWriteSeperator();
                    LogWriteBlankLine();

                    // The per-network section uses the display names copied from the live tree
                    // during the walk. A network never reached during the walk keeps whatever
                    // DisplayName it already had.
                    foreach (var cap_network in capture.EntityList)
                    {
                        Checkpoint(73);

                        LogWriteBlankLine();
                        LogWriteSeperator();
                        LogWriteLine("Network: " + cap_network.DisplayName, LogWriteTarget.File);
                        LogWriteSeperator();

                        // Rings are listed when the network or ring is checked, or when any of its
                        // nodes is checked, which is the same selection rule the walk used.
                        foreach (var cap_ring in cap_network.Rings.Where(r => cap_network.Checked || r.Checked || r.Nodes.Any(n => n.Checked)))
                        {
                            Checkpoint(74);

                            var relevant_nodes = nodes.Where(p => cap_ring.Nodes.Contains(p.Key));

                            var rg_units_captured = relevant_nodes.Sum(n => n.Value.Units.Count(u => u.Value.IsSuccess()));
                            var rg_units_skipped = relevant_nodes.Sum(n => n.Value.Units.Count(u => u.Value.Flag == CaptureStatus.StatusFlag.Skip));
                            var rg_units_failed = relevant_nodes.Sum(n => n.Value.Units.Count(u => u.Value.Flag == CaptureStatus.StatusFlag.Fail));

                            Checkpoint(75);

                            // Alerts belong to a ring when both network name and ring number in
                            // their path match. This includes node-level alerts, since a node path
                            // carries its ring.
                            var alerts_relevant = resume_info.Alerts.Where(a => a.Path.Network == cap_network.Name && a.Path.Ring == cap_ring.Number);

                            var alerts_warn = alerts_relevant.Where(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Warning).ToList();
                            var alerts_error = alerts_relevant.Where(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Error).ToList();
                            Checkpoint(76);
                            LogWriteLine(cap_ring.DisplayName + ": " + rg_units_captured + " units captured, " + rg_units_skipped + " units skipped, " + rg_units_failed +
                                " units failed, " + alerts_warn.Count + " warnings, " + alerts_error.Count + " other errors", LogWriteTarget.File);
                            Checkpoint(77);
                            // Skipped and failed units are listed per node with the node path, the
                            // unit file name and its last status text. Only nodes present in the
                            // status store are listed.
                            if (rg_units_skipped > 0)
                            {
                                LogWriteLine("", LogWriteTarget.File);
                                LogWriteLine("* Skipped units:", LogWriteTarget.File);

                                foreach (var node in cap_ring.Nodes)
                                {
                                    var origin = "[" + new UnitCapture.NodePath(cap_network.Name, cap_ring.Number, node.Number).ToString() + "]";

                                    if (nodes.ContainsKey(node))
                                    {
                                        foreach (var ustat in nodes[node].Units.Where(u => u.Value.Flag == CaptureStatus.StatusFlag.Skip))
                                        {
                                            LogWriteLine("    - " + origin + " " + ustat.Key + " (" + ustat.Value.StatusText + ")", LogWriteTarget.File);
                                        }
                                    }
                                }
                            }
                            Checkpoint(78);
                            if (rg_units_failed > 0)
                            {
                                LogWriteLine("", LogWriteTarget.File);
                                LogWriteLine("* Failed units:", LogWriteTarget.File);

                                foreach (var node in cap_ring.Nodes)
                                {
                                    var origin = "[" + new UnitCapture.NodePath(cap_network.Name, cap_ring.Number, node.Number).ToString() + "]";

                                    if (nodes.ContainsKey(node))
                                    {
                                        foreach (var ustat in nodes[node].Units.Where(u => u.Value.Flag == CaptureStatus.StatusFlag.Fail))
                                        {
                                            LogWriteLine("    - " + origin + " " + ustat.Key + " (" + ustat.Value.StatusText + ")", LogWriteTarget.File);
                                        }
                                    }
                                }
                            }
                            Checkpoint(80);
                            if (alerts_warn.Any())
                            {
                                LogWriteLine("", LogWriteTarget.File);
                                LogWriteLine("* Warnings:", LogWriteTarget.File);
                                alerts_warn.ForEach(a => LogWriteLine("    " + a.ToString(), LogWriteTarget.File));
                            }
                            Checkpoint(81);
                            if (alerts_error.Any())
                            {
                                LogWriteLine("", LogWriteTarget.File);
                                LogWriteLine("* Other errors:", LogWriteTarget.File);

                                alerts_error.ForEach(a => LogWriteLine("    " + a.ToString(), LogWriteTarget.File));
                            }

                            LogWriteSeperator();
                        }
                    }
                    Checkpoint(90);
                    // Alerts whose path matches no captured network and ring pair, such as ones
                    // recorded with an empty path, are gathered here. They are printed as
                    // miscellaneous so they are not lost from the summary.
                    var extra_alerts = resume_info.Alerts.Where(a => !capture.EntityList.Any(net => net.Name == a.Path.Network && net.Rings.Any(ring => ring.Number == a.Path.Ring)));

                    var misc_alerts_warn = extra_alerts.Where(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Warning).ToList();
                    var misc_alerts_error = extra_alerts.Where(a => a.ErrType == UnitCapture.ProcessAlert.ErrorType.Error).ToList();
                    Checkpoint(91);
                    if (misc_alerts_warn.Any())
                    {
                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteLine("* Misc warnings: ", LogWriteTarget.File);
                        misc_alerts_warn.ForEach(a => LogWriteLine("    " + a.ToString(), LogWriteTarget.File));

                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteSeperator();
                    }
                    Checkpoint(92);
                    if (misc_alerts_error.Any())
                    {
                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteLine("* Misc errors: ", LogWriteTarget.File);
                        misc_alerts_error.ForEach(a => LogWriteLine("    " + a.ToString(), LogWriteTarget.File));

                        LogWriteLine("", LogWriteTarget.File);
                        LogWriteSeperator();
                    }
                    Checkpoint(93);

                    // Show totals in log

                    LogWriteBlankLine();
                    LogWriteSeperator();

                    LogWriteLine("* Successful units: " + total_units_captured, LogWriteTarget.Both);
                    LogWriteLine("* Skipped units: " + total_units_skipped, LogWriteTarget.Both);
                    LogWriteLine("* Units with errors: " + total_units_failed, LogWriteTarget.Both);
                    LogWriteLine("* Warnings: " + total_alerts_warn, LogWriteTarget.Both);
                    LogWriteLine("* Other errors: " + total_alerts_error, LogWriteTarget.Both);

                    // The window summary sends the user to the log file only when something failed
                    // or an alert was raised, because the per-ring details are written to the file
                    // only.
                    if (total_units_failed > 0 || total_alerts_warn > 0 || total_alerts_error > 0)
                    {
                        LogWriteLine("**** Please view log file for warning and error details.", LogWriteTarget.Window);
                    }

                    LogWriteLine("Log file saved at " + resume_info.LogFilename, LogWriteTarget.Window);

                    LogWriteSeperator();
                    // Reports (1, 1) so the progress display shows full completion after a
                    // finished run.
                    bgwCapture.ReportProgress(0, Tuple.Create(1, 1));
                }
                else
                {
                    Checkpoint(94);
                    // A pause request leaves resume_info holding the completed rings and nodes, so
                    // a later call with the same resume_info continues from there.
                    if (m_CancelRequestedType == UnitCapture.Queue.State.CancelledPendingResume)
                    {
                        LogWriteLine("**** User paused capture ****", LogWriteTarget.Both);
                        LogWriteSeperator();
                        LogWriteBlankLine();
                    }

                    // A cancel that requires a restart resets the progress display to (0, 1).
                    if (m_CancelRequestedType == UnitCapture.Queue.State.CancelledMustRestart) { LogWriteLine("**** User cancelled capture ****", LogWriteTarget.Both); LogWriteSeperator(); LogWriteBlankLine(); bgwCapture.ReportProgress(0, Tuple.Create(0, 1)); }
                }
            }
            catch (Exception ex)
            {
                // A failure while writing the summary or the pause or cancel message is logged to
                // the file only, with the last element and location.
                LogWriteLine("**** " + last_element + " error, location " + Checkpoint() + ", message: " + ex.Message, LogWriteTarget.File);
            }
        }

    }
}
