/*
 * Runs a three-step wizard (Intro, Scan, Results) that compares the server's network, ring, node
 * and unit tree with the unit config files stored under the base path's Current folder. On Next,
 * the Intro choices go into a CheckParameters, and the background worker takes them. On the worker
 * thread, DoWork reads the folder into a nested dictionary and walks the server tree. It removes
 * each unit file it matches, sorts units with no file into categories, and collects the nodes that
 * need recapture. If asked, it then archives the files left over and deletes folders that end up
 * empty. When the worker completes, the CheckResult is laid out as rows on the Results page, and
 * EntitiesToCapture and RunCapture are published for the caller. m_CurState decides which buttons
 * SetButtonStates enables.
 */
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using ValrevexControls;
using System.ComponentModel;
using System.Drawing;
using VALREVEX.Service.Enums;
using VALREVEX.UnitCapture;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
    public class UnitDataCaptureFolderCheckForm : Form
    {
        /// <summary>
        /// Wizard steps in order: Intro holds the scan choices, Scan shows while the worker runs,
        /// and Results shows the outcome with a Finish button. Only buttonNext_Click and
        /// bgwScan_RunWorkerCompleted move the state forward.
        /// </summary>
        private enum WizState
        {
            Intro,
            Scan,
            Results
        }

        private global::VALREVEX.Service.Data.IServer m_system = null;
        private string m_BasePath = null;
        private int m_LicenceCount = 0;

        /// <summary>
        /// Geometry of the designer's labelResult and linkResultShow. LayoutResults uses it as the
        /// template for each result row it creates. There is no link top field because each link is
        /// placed on the same running top as its label.
        /// </summary>
        private int m_ResultLabelLeft;
        private int m_ResultLabelTop;
        private int m_ResultLabelHeight;
        private int m_ResultLabelWidth;

        private int m_ResultLinkLeft;

        private int m_ResultLinkHeight;
        private int m_ResultLinkWidth;

        /// <summary>
        /// Drives SetButtonStates, buttonNext_Click and buttonCancel_Click. It must be set before
        /// SetButtonStates is called so the buttons match the page being shown.
        /// </summary>
        private WizState m_CurState = WizState.Intro;

        private System.ComponentModel.IContainer components = null;
        private System.Windows.Forms.TabPage tabResults;
        private System.Windows.Forms.Label labelHint;
        private System.Windows.Forms.Panel panel1;
        private System.Windows.Forms.TabControl tabControlMain;
        private System.Windows.Forms.TabPage tabIntro;
        private System.Windows.Forms.TabPage tabScan;
        private System.Windows.Forms.Button buttonCancel;
        private System.Windows.Forms.Button buttonNext;
        private System.Windows.Forms.Label labelDescription;
        private System.Windows.Forms.Label labelTitle;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.CheckBox checkScanObsolete;
        private System.Windows.Forms.CheckBox checkScanNew;
        private System.Windows.Forms.Label label3;
        private System.ComponentModel.BackgroundWorker bgwScan;
        private System.Windows.Forms.CheckBox checkRunCapture;
        private System.Windows.Forms.Panel panelResults;
        private System.Windows.Forms.LinkLabel linkResultShow;
        private System.Windows.Forms.Label labelResult;
        private System.Windows.Forms.Label label4;

        /// <summary>
        /// The parameters are only stored here, and the server is first used when the scan starts.
        /// Any failure during setup marks the dialog as cancelled instead of throwing to the
        /// caller.
        /// </summary>
        public UnitDataCaptureFolderCheckForm(global::VALREVEX.Service.Data.IServer system, string base_capture_path)
        {
            InitializeComponent();

            try
            {
                //get H7 server connection
                m_system = system;
                m_BasePath = base_capture_path;

                // The template geometry has to be copied now, because LayoutResults clears
                // panelResults.Controls and that also removes labelResult and linkResultShow.
                m_ResultLabelLeft = labelResult.Left;
                m_ResultLabelTop = labelResult.Top;
                m_ResultLabelHeight = labelResult.Height;
                m_ResultLabelWidth = labelResult.Width;

                m_ResultLinkLeft = linkResultShow.Left;
                m_ResultLinkHeight = linkResultShow.Height;
                m_ResultLinkWidth = linkResultShow.Width;

                m_CurState = WizState.Intro;

                // Hide the tabs on the tab control
                tabControlMain.TabStop = false;
                tabControlMain.Appearance = TabAppearance.FlatButtons;
                tabControlMain.SizeMode = TabSizeMode.Fixed;
                // A zero width and one-pixel height in Fixed size mode shrink the headers to
                // almost nothing, so pages change only when code sets SelectedTab.
                tabControlMain.ItemSize = new Size(0, 1);
            }
            catch
            {
                this.DialogResult = DialogResult.Cancel;
            }
        }

        /// <summary>
        /// Set when the scan completes. It is null if the worker gave no CheckResult, and empty
        /// after a failed check. Each network in it holds only rings that keep at least one node,
        /// and each of those nodes has Checked set to true.
        /// </summary>
        public List<UnitCapture.Network> EntitiesToCapture {
            get;private set;
        }

        /// <summary>
        /// Set to false when the scan finds nothing to capture. On Finish it takes the checkbox
        /// value, so the caller reads it after DialogResult.OK.
        /// </summary>
        public bool RunCapture
        {
            get;
            private set;
        }

        /// <summary>
        /// Inputs handed to the background worker. The constructor throws on a null server, a null
        /// server Root or a null base path, so a CheckParameters that exists always carries usable
        /// references.
        /// </summary>
        private class CheckParameters
        {
            public CheckParameters(global::VALREVEX.Service.Data.IServer _h7server, string _BasePath, bool _CheckMissing, bool _CheckObsolete)
            {
                // A throw here happens inside buttonNext_Click after the state has moved to Scan,
                // and the catch there turns it into a failed result on the Results page.
                if (_h7server == null) { throw new ArgumentException("CheckParameters.h7server"); }
                if (_h7server.Root == null) { throw new ArgumentNullException("CheckParameters.h7server.Root"); }
                if (_BasePath == null) { throw new ArgumentNullException("CheckParameters.BasePath"); }
                H7Server = _h7server;
                CheckMissing = _CheckMissing;
                CheckObsolete = _CheckObsolete;
                BasePath = _BasePath;
            }

            public global::VALREVEX.Service.Data.IServer H7Server { get; set; }
            public bool CheckMissing { get; set; }
            public bool CheckObsolete { get; set; }
            public string BasePath { get; set; }
        }

        /// <summary>
        /// The worker's output. All lists start empty, so the display code can count them without
        /// null checks. A failure is Success false plus ErrorMessage, with every list left empty.
        /// </summary>
        private class CheckResult
        {
            public CheckResult(bool _success=false, string _errormessage = "")
            {
                Success = _success;
                ErrorMessage = _errormessage;
                FilesArchived = new List<string>();
                FilesCouldntArchive = new List<string>();
                FoldersCouldntDelete = new List<string>();
                EntitiesToCapture = new List<UnitCapture.Network>(); 
                MissingUnitsValid = new List<string>();
                MissingUnitsUnlicenced = new List<string>();
                MissingUnitsDisconnected = new List<string>();
                OtherErrors = new List<string>();
            }
            
            public List<UnitCapture.Network> EntitiesToCapture { get; private set; }
            /// <summary>
            /// Units that have no file, sit on a licensed node, are connected and have a
            /// non-Disabled OperationalState. Only these units put their node into
            /// EntitiesToCapture.
            /// </summary>
            public List<string> MissingUnitsValid { get; private set; }
            /// <summary>
            /// Units with no file on nodes that the licence query did not mark as licensed.
            /// Connection state is not checked for these.
            /// </summary>
            public List<string> MissingUnitsUnlicenced { get; private set; }
            /// <summary>
            /// Units with no file on licensed nodes that are not connected, or whose
            /// OperationalState is null or Disabled.
            /// </summary>
            public List<string> MissingUnitsDisconnected { get; private set; }
            /// <summary>
            /// Paths relative to the Current folder, each starting with a backslash, of the files
            /// that MoveToArchive accepted.
            /// </summary>
            public List<string> FilesArchived { get; private set; }
            public List<string> FilesCouldntArchive { get; private set; }
            /// <summary>
            /// Folders that were empty on disk after archiving but whose Delete threw. Each entry
            /// holds the path followed by the exception message.
            /// </summary>
            public List<string> FoldersCouldntDelete { get; private set; }
            /// <summary>
            /// Per-entity failures, each prefixed with the network, ring, node and unit names
            /// reached so far. Such a failure skips only that entity and its children.
            /// </summary>
            public List<string> OtherErrors { get; private set; }

            /// <summary>
            /// Set only on the success path. LayoutResults uses it to decide which result rows to
            /// build.
            /// </summary>
            public CheckParameters Parameters { get; set; }
            public bool Success { get; set; }
            public string ErrorMessage {get; set;  } 
        }

        

        /// <summary>
        /// Runs on the worker thread and touches no controls. Every path ends by assigning e.Result
        /// instead of throwing, so the completion handler always receives either a CheckResult or
        /// null.
        /// </summary>
        private void bgwScan_DoWork(object sender, DoWorkEventArgs e)
        {
            try
            {
                // The argument comes from RunWorkerAsync in buttonNext_Click. Any other type gives
                // a failed result.
                var parameters = e.Argument as CheckParameters;
                if (parameters == null)
                {
                    e.Result = new CheckResult(false, "null CheckParameters");
                    return;
                }

                string basePath = parameters.BasePath;
             

                // The file tree is read from, and empty folders are deleted under, this folder.
                // MoveToArchive is given basePath itself. For example, a base of D:\Cfg gives
                // D:\Cfg\Current.
                string currentConfigBasePath = basePath + "\\Current";

                var server = parameters.H7Server;
                bool doCheckMissing = parameters.CheckMissing;
                bool doCheckObsolete = parameters.CheckObsolete;

                // Concatenating a null string does not throw, so this check still sees a null path
                // after the line above.
                if (basePath == null)
                {
                    e.Result = new CheckResult(false, "null base path");
                    return;
                }
                if (server == null || server.Root == null)
                {
                    e.Result = new CheckResult(false, "Can't contact VistaNET Service");
                    return;
                }
                // SetButtonStates already disables Next when neither box is ticked, so this case
                // is only reached if the parameters are built some other way.
                if (!doCheckMissing && !doCheckObsolete)
                {
                    e.Result = new CheckResult(false, "No actions selected");
                    return;
                }
                int licenceCount = 0;
                try
                {
                    // The licence count feeds GetAllNodes. If it cannot be read, the whole check
                    // fails instead of treating every node as unlicensed.
                    licenceCount = server.Passport.NumberOfTrafficLicenses();
                }
                catch
                {
                    e.Result = new CheckResult(false, "Could not determine number of Traffic Analyzer licences");
                    return;
                }

                var capturedFileTree = new Dictionary<string, object>();

                int licencedEntitiesFound = 0;
                // The networks, rings and nodes returned here are used only by the IsLicenced
                // query further down.
                var licencedEntities = Utility.GetAllNodes(server, licenceCount, ref licencedEntitiesFound);

                // From here on the result stays successful. Problems with single entities go into
                // OtherErrors instead of ending the check.
                var cr = new CheckResult(true,"");
                cr.Parameters = parameters;
             
                // Declared as null first so that the lambda can call itself. Keys are entry names
                // compared without regard to case. Files map to null, and folders map to their own
                // nested dictionary. For example, Current\N1\R2\X.vux becomes
                // tree["N1"]["R2"]["X.vux"] = null.
                Func<string, Dictionary<string, object>> AddFileTree = null;
                AddFileTree = new Func<string, Dictionary<string, object>>(
                    (subPath) =>
                {
                    try
                    {
                        // With the root call, subPath is empty, so this becomes the Current folder
                        // with a trailing backslash.
                        var subPathFull = currentConfigBasePath + "\\" + subPath;
                        return (new System.IO.DirectoryInfo(subPathFull)).GetFileSystemInfos().ToList().
                            ToDictionary<System.IO.FileSystemInfo, string, object>(fsi => fsi.Name, fsi => 
                            { 
                                if ( !(fsi is System.IO.DirectoryInfo))
                                {
                                   return null;
                                }
                                return AddFileTree(subPath+"\\"+fsi.Name); }, StringComparer.InvariantCultureIgnoreCase);
                    }
                    catch (System.IO.DirectoryNotFoundException)
                    {
                        // A missing folder yields null. For the root, this makes every unit look
                        // missing and gives the obsolete pass nothing to do.
                        return null;
                    }
                }
        );
            // The snapshot is taken before the walk. The walk removes every matched file from it,
            // so whatever remains afterwards is treated as obsolete. This is why the walk below
            // runs even when only the obsolete check was asked for.
            capturedFileTree = AddFileTree(""); 
             
            // Builds list of entities for networks

            Func<Dictionary<string, object>, string, object> get = (d, s) => { if (d == null || s==null) { return null; } object o = null; d.TryGetValue(s, out o); return o; };
            var scNode = server.Root;

          
            // build list of entities to check

            foreach (var kvp in scNode.Children)
            {
                var scNetwork = kvp.Value as global::VALREVEX.Service.Data.INetwork;
                if (scNetwork != null)
                {
                    // The placeholder stays in error messages if DisplayName itself throws.
                    string networkName = "(unknown)";
                    try
                    {
                        networkName = scNetwork.DisplayName();

                        string networkFolderName = global::VALREVEX.UnitCapture.Utility.GetFolderName(scNetwork);

                        // A null here means no folder exists for this network. Every unit under it
                        // then counts as having no file.
                        var capturedFolderNetwork = get(capturedFileTree, networkFolderName) as Dictionary<string, object>;

                        // The capture entry starts unchecked and is added to the result only if at
                        // least one ring keeps a node.
                        var cap_network = new global::VALREVEX.UnitCapture.Network();
                        cap_network.Checked = false;
                        cap_network.Name = scNetwork.Name;
                        cap_network.DisplayName = networkName;

                        foreach (var kvp2 in scNetwork.Children)
                        {
                            var scRing = kvp2.Value as global::VALREVEX.Service.Data.IRing;
                            if (scRing != null)
                            {
                                string ringName = "(unknown)";
                                try
                                {
                                    ringName = scRing.DisplayName();

                                    string ringFolderName = global::VALREVEX.UnitCapture.Utility.GetFolderName(scRing);

                                    var capturedFolderRing = get(capturedFolderNetwork, ringFolderName) as Dictionary<string, object>;

                                    var cap_ring = new global::VALREVEX.UnitCapture.Ring();
                                    cap_ring.Checked = false;
                                    cap_ring.DisplayName = ringName;
                                    cap_ring.Number = (int)scRing.RingNo();

                                    foreach (var kvp3 in scRing.Children)
                                    {
                                        var scNode2 = kvp3.Value as global::VALREVEX.Service.Data.INode;
                                        if (scNode2 != null)
                                        {
                                            string nodeName = "(unknown)";
                                            try
                                            {
                                                nodeName = scNode2.DisplayName();

                                                string nodeFolderName = global::VALREVEX.UnitCapture.Utility.GetFolderName(scNode2);

                                                var capturedFolderNode= get(capturedFolderRing, nodeFolderName) as Dictionary<string, object>;

                                                var cap_node = new global::VALREVEX.UnitCapture.Node();
                                                cap_node.Checked = false;
                                                cap_node.Number = scNode2.NodeNo();
                                                cap_node.DisplayName = nodeName;

                                                // A node counts as licensed when GetAllNodes
                                                // returned a network with the same Name, a ring with
                                                // the same Number, and a node with the same Number
                                                // whose IsLicenced is true. This is worked out once
                                                // per node, before its units are checked.
                                                bool nodeIsLicenced =
                                                    (from net in licencedEntities
                                                     where net.Name == cap_network.Name
                                                     from ring in net.Rings
                                                     where ring.Number == cap_ring.Number
                                                     from node in ring.Nodes
                                                     where node.Number == cap_node.Number && node.IsLicenced
                                                     select node).Any();

                                                // for each node
                                                var namesUsed = new List<string>();
                                                // Becomes true only when a unit of this node lands
                                                // in MissingUnitsValid. That decides whether the
                                                // node is offered for capture.
                                                bool nodeHasCheckedActiveUnit = false;
                                                // namesUsed is passed to GetFileName with every name
                                                // already produced on this node, so the order of
                                                // GetUnits can affect the name each unit is matched
                                                // under.
                                                foreach (var scUnit in scNode2.GetUnits() )
                                                {

                                                    if (scUnit != null)
                                                    {
                                                        
                                                        string unitName = "(unknown)";
                                                        try
                                                        {
                                                            // The display name plus the address is the text that
                                                            // appears in the result lists.
                                                            unitName = scUnit.DisplayName() + " @ " + scUnit.Address;

                                                            string fileName = global::VALREVEX.UnitCapture.Utility.GetFileName(scUnit, namesUsed);

                                                            // The name is recorded whether or not a file for it
                                                            // exists.
                                                            namesUsed.Add(fileName); 

                                            
                                                            // The stored file name is the unit's file name plus
                                                            // ".vux". For example, "Unit5" is matched against
                                                            // "Unit5.vux" regardless of case. Removing the entry
                                                            // keeps the obsolete pass from archiving a file that
                                                            // is still in use.
                                                            if (capturedFolderNode != null && capturedFolderNode.ContainsKey(fileName + ".vux"))
                                                            {
                                                                capturedFolderNode.Remove(fileName + ".vux");
                                                            }
                                                            else
                                                            {
                                                                if (doCheckMissing)
                                                                {
                                                                    // Order of classification: an unlicensed node wins
                                                                    // first. Then a connected unit with a known,
                                                                    // non-Disabled state counts as valid. Every other
                                                                    // case counts as disconnected.
                                                                    if (!nodeIsLicenced)
                                                                    {
                                                                        cr.MissingUnitsUnlicenced.Add(unitName);
                                                                    }
                                                                    else
                                                                    { 
                                                                       if (scUnit.IsConnected())
                                                                        {
                                                                            if (scUnit.OperationalState.HasValue && scUnit.OperationalState.Value != EntityOperState.Disabled)
                                                                            {
                                                                                nodeHasCheckedActiveUnit = true;
                                                                                cr.MissingUnitsValid.Add(unitName);
                                                                                // Skips the disconnected entry below, so each
                                                                                // missing unit lands in exactly one list.
                                                                                continue;
                                                                            }
                                                                        }

                                                                        cr.MissingUnitsDisconnected.Add(unitName);
                                                                    }
                                                                }
                                                            }

                                                        }
                                                        catch (Exception x)
                                                        {
                                                            // An error on one unit is recorded and the loop goes
                                                            // on with the next unit of the same node.
                                                            cr.OtherErrors.Add(networkName + "/" + ringName + "/" + nodeName + " " + unitName + " ("+x.GetType().ToString()+": " + x.Message + ")");
                                                        }

                                                    }

                                                }
                                                // Nodes whose missing units are all unlicensed or
                                                // inactive are not offered for capture.
                                                if (nodeHasCheckedActiveUnit)
                                                {
                                                    cap_node.Checked = true;
                                                    cap_ring.Nodes.Add(cap_node);
                                                }
                                            }
                                            catch (Exception x2)
                                            {
                                                cr.OtherErrors.Add(networkName + "/" + ringName + "/" + nodeName + " (" + x2.GetType().ToString() + ": " +x2.Message+ ")"); 
                                            }
                                        }
                                    }
                                    // Rings with no node to capture are dropped, and so are
                                    // networks with no ring, so EntitiesToCapture holds only real
                                    // work.
                                    if ((from node in cap_ring.Nodes select node).Any())
                                    {
                                        cap_network.Rings.Add(cap_ring);
                                    }
                                }
                                catch (Exception x1)
                                {
                                    cr.OtherErrors.Add(networkName + "/" + ringName + " (" + x1.GetType().ToString() + ": " +x1.Message + ")"); 
                                }

                            }
                        }
                        if ((from ring in cap_network.Rings select ring) .Any())
                        {
                            cr.EntitiesToCapture.Add(cap_network);
                        }
                    }
                    catch (Exception x)
                    {
                        cr.OtherErrors.Add(networkName + " (" + x.GetType().ToString() + ": " + x.Message + ")"); 
                    }
                }
            }

            // Walks what is left of the file tree. For a folder, it recurses first and then
            // deletes the folder if it is empty on disk. A file is handed to MoveToArchive. Paths
            // are relative and start with a backslash, for example "\N1\R2\Old.vux".
            Action<Dictionary<string, object>, string> RemoveObsoleteItems = null;
            RemoveObsoleteItems = new Action<Dictionary<string, object>, string>
            (
                (folderContentsDict, folderPath) =>
                {
                    // A folder that could not be read was stored as null, so it contributes
                    // nothing.
                    if (folderContentsDict == null) { return; }
                    foreach (var kvp in folderContentsDict)
                    {
                        var itemPath = folderPath + "\\" + kvp.Key;
    
                        var itemDict = kvp.Value as Dictionary<string, object>;
                        if (itemDict != null)
                        {
                            // Children go first, so a folder whose files were all archived can be
                            // deleted in the same pass.
                            RemoveObsoleteItems(itemDict, itemPath);

                            var itemFolder = new System.IO.DirectoryInfo(currentConfigBasePath + "\\" + itemPath);

                            // The check uses the real disk contents, not the tree, so folders that
                            // still hold matched unit files are kept.
                            if ( itemFolder.Exists && !(from fsi in itemFolder.GetFileSystemInfos() select fsi).Any() )
                            {
                                // cleanup empty directories
                                try
                                {
                                    itemFolder.Delete();
                                }
                                catch (Exception x)
                                {
                                    cr.FoldersCouldntDelete.Add(itemPath + " ("+x.Message + ")");
                                }
                            }
                            // Keeps folders from reaching the archive call below.
                            continue;
                        }
                        try
                        {
                            global::VALREVEX.UnitCapture.Utility.MoveToArchive(basePath, itemPath, true);
                            cr.FilesArchived.Add(itemPath);
                        }
                        catch (Exception x)
                        {
                            cr.FilesCouldntArchive.Add(itemPath + "("+x.Message+")");
                        }
                    }
                }
            );

            // Without this flag, the leftover tree is discarded and no file or folder is touched.
            if (doCheckObsolete)
            {
                RemoveObsoleteItems(capturedFileTree, "");
                
            }
            
            e.Result = cr;
}
catch (Exception x2)
{
    // The catch-all paths below keep the rule that e.Result is always set.
    e.Result = new CheckResult(false, x2.GetType().ToString() + ": " + x2.Message );
            }
            catch
            {
                e.Result = new CheckResult(false, "Unknown error");
}

        }
         

        /// <summary>
        /// One result row: a summary shown when the list is empty (a null one hides the row), a
        /// format string filled with the count otherwise, and the explanation and items for the
        /// show dialog.
        /// </summary>
        private class CheckResultDisplay
        {
            public string SummaryIfZero;
            public string SummaryIfNonzero;
            public string Explanation;
            public List<string> FullResults;

            public CheckResultDisplay(string _summary_if_zero,string _summary_if_non_zero, string _explanation, List<string> _full_results)
            {
                SummaryIfZero = _summary_if_zero;
                SummaryIfNonzero = _summary_if_non_zero;
                Explanation = _explanation;
                FullResults = _full_results;
            }
        }

        /// <summary>
        /// Runs on the UI thread from bgwScan_RunWorkerCompleted. It builds the row descriptions
        /// first and then replaces everything in panelResults, either with the rows or with a
        /// single error label.
        /// </summary>
        private void LayoutResults(CheckResult cr)
        {
            var crdList = new List<UnitDataCaptureFolderCheckForm.CheckResultDisplay>();

            if (cr == null)
            {
                cr = new CheckResult(false, "Unexpected error occured (null Check Result)");
            }
             
            // Both default to true so that a successful result without Parameters still shows
            // every category.
            bool wasMissingCheckAsked = true;
            bool wasObsoleteCheckAsked = true;
            if (cr.Parameters != null)
            {
                wasMissingCheckAsked = cr.Parameters.CheckMissing;
                wasObsoleteCheckAsked = cr.Parameters.CheckObsolete;
            }

            if (cr.Success)
            {
                try
                {
                    if (wasMissingCheckAsked)
                    {
                        // Of the four missing-file rows, only this one shows a line when its count
                        // is zero. The other three appear only when they have entries.
                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                "No active units are missing config files.",
                                "{0} active units are missing config files.",
                                "These active units are missing config files. Nodes containing these units should be re-captured.",
                                cr.MissingUnitsValid
                            )
                        );
                        // Lists each node queued for capture as "Network/Ring/Node", for example
                        // "North/Ring 2/Node 7".
                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                null,
                                "{0} nodes need to be recaptured.",
                                "These nodes have active units with no stored config file.",
                                (from net in cr.EntitiesToCapture from ring in net.Rings from node in ring.Nodes select net.DisplayName + "/" + ring.DisplayName + "/" + node.DisplayName).ToList()
                            )
                        );
                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                null,
                                "{0} unlicenced units are missing config files.",
                                "These units are missing config files, but are on nodes not covered by a Traffic Analyzer licence. To capture these nodes, please purchase more Traffic Analyzer licences.",
                                cr.MissingUnitsUnlicenced
                            )
                        );
                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                null,
                                "{0} inactive units are missing config files.",
                                "These units are missing config files, but are disconnected, disabled, or unresponsive and cannot be captured at this time.",
                                cr.MissingUnitsDisconnected
                            )
                        );
                    }
                    if (wasObsoleteCheckAsked)
                    {
                        // "No obsolete files" shows only when both the archived and the failed
                        // lists are empty. Otherwise the archived row is hidden when its count is
                        // zero.
                        string zeroMsg = null;
                        if (cr.FilesArchived == null || cr.FilesArchived.Count == 0)
                        {
                            if (cr.FilesCouldntArchive == null || cr.FilesCouldntArchive.Count == 0)
                            {
                                zeroMsg = "No obsolete files were found.";
                            }
                        }
                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                zeroMsg,
                                "{0} obsolete files were archived",
                                "These files belong to units no longer in the Inventory, and were moved to the archive.",
                                cr.FilesArchived
                            )
                        );

                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                                (
                                    null,
                                    "{0} obsolete files couldn't be archived",
                                    "These files belong to units no longer in the Inventory, but could not be moved to the archive.",
                                    cr.FilesCouldntArchive
                                )
                            );

                        crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                null,
                                "{0} obsolete folders couldn't be deleted",
                                "These folders contain no units in the inventory, but could not be deleted.",
                                cr.FoldersCouldntDelete
                            )
                        );
                    }
                    // Added in every successful case, but shown only when at least one error was
                    // recorded.
                    crdList.Add(new UnitDataCaptureFolderCheckForm.CheckResultDisplay
                            (
                                null,
                                "{0} unexpected errors occurred",
                                "The following unexpected errors occurred during the check.",
                                cr.OtherErrors
                            )
                        );


                    
                }
                catch (Exception x)
                {
                    // A null list sends the code to the error view below.
                    crdList = null;
                    cr = new CheckResult(false, "Unexpected error: " + x.GetType().ToString() + ": " + x.Message);
                }
            }

            // The error view replaces the panel contents with one label that fills the client
            // area, leaving a 5-pixel margin on each side.
            if (crdList == null || cr == null || !cr.Success)
            {
                panelResults.Controls.Clear();
                var label = new Label();
                label.Parent = panelResults;
                label.AutoSize = false;
                label.Left = 5;
                label.Width = panelResults.ClientSize.Width - 10;
                label.Top = 5;
                label.Height = panelResults.ClientSize.Height - 10;

                label.Text = "Could not complete check due to the following error: " + Environment.NewLine + Environment.NewLine + cr.ErrorMessage??"Unknown error";
                return;

            }

            // Rows start at the template's top and move down by the template height plus one
            // pixel. With top 11 and height 39, rows land at 11, 51 and 91.
            int runningTop = m_ResultLabelTop;
            // Clearing also removes the designer templates, which is why the constructor copies
            // their geometry first.
            panelResults.Controls.Clear();

            foreach (var crd in crdList)
            {
                if (crd != null)
                {
                    string summary = null;
                    string showlink = null;
                    try
                    {
                        // An empty list uses SummaryIfZero. A non-empty list formats its count,
                        // for example "3 active units are missing config files.", and adds a show
                        // link.
                        if (crd.FullResults == null || crd.FullResults.Count == 0)
                        {
                            summary = crd.SummaryIfZero;
                        }
                        else if (crd.SummaryIfNonzero != null )
                        {
                            summary = string.Format(crd.SummaryIfNonzero, crd.FullResults.Count);
                            showlink = "(show...)";
                        }
                    }
                    catch
                    {
                        showlink = null;
                        summary = null;
                    }
                    if (summary != null)
                    {
                        var label = new Label();
                        label.Parent = panelResults;
                        label.AutoSize = false;
                        label.Top = runningTop;
                        label.Left = m_ResultLabelLeft;
                        label.Height = m_ResultLabelHeight;
                        label.Width = m_ResultLabelWidth;
                        label.Text = summary;

                        if (showlink != null)
                        {
                            var link = new LinkLabel();
                            link.Parent = panelResults;
                            link.AutoSize = false;
                            link.Top = runningTop;
                            link.Left = m_ResultLinkLeft;
                            link.Height = m_ResultLinkHeight;
                            link.Width = m_ResultLinkWidth;
                            link.Text = showlink;
                            link.TabStop = false;

                            // These are copied into locals so each link's click handler shows the
                            // text of its own row.
                            string explanation = crd.Explanation??"";
                            string results_text = string.Join(Environment.NewLine, crd.FullResults);
                            link.LinkClicked += (s,e) =>
                                {
                                TextDisplayBox.ShowTextDialog(explanation,results_text);
                                };

                        }
                        // Only rows that were actually shown move the next row down.
                        runningTop += m_ResultLabelHeight + 1;
                    }
                }
            }
        }
         

        

        /// <summary>
        /// Runs on the UI thread. DoWork assigns e.Result on every path, and any exception here is
        /// ignored so that the dialog stays open.
        /// </summary>
        private void bgwScan_RunWorkerCompleted(object sender, RunWorkerCompletedEventArgs e)
        {
            try
            {
                // The state moves to Results before SetButtonStates, so Next turns into an enabled
                // Finish button.
                m_CurState = WizState.Results;
                var cr = e.Result as CheckResult;

                this.LayoutResults(e.Result as CheckResult );

                this.EntitiesToCapture = cr != null ? cr.EntitiesToCapture : null;

                bool capturePromptShouldShow = (cr != null && cr.Success && cr.EntitiesToCapture != null && cr.EntitiesToCapture.Count > 0);
                // The chained assignment gives the same value to all four. The capture checkbox is
                // shown, enabled and pre-ticked only after a successful check that found at least
                // one network to capture.
                this.RunCapture = checkRunCapture.Checked = checkRunCapture.Enabled = checkRunCapture.Visible = capturePromptShouldShow;

                this.SetButtonStates();
                this.tabControlMain.SelectedTab = tabResults;
            }
            catch
            {
                //unhandled exception - ignore
            }
        }

        /// <summary>
        /// Sets the Intro button states on first show, for example disabling Next if neither scan
        /// box is ticked.
        /// </summary>
        private void UnitDataCaptureFolderCheckForm_Load(object sender, EventArgs e)
        {
            try
            {
                m_CurState = WizState.Intro;//# initializes dialog to a required default state.
                SetButtonStates();
            }
            catch
            {
                this.DialogResult = DialogResult.Cancel;
            }
        }

        /// <summary>
        /// Intro to Scan: the state and page are switched before the worker starts, so both buttons
        /// are already disabled while it runs. In Scan this only refreshes the buttons. Results
        /// finishes with DialogResult.OK.
        /// </summary>
        private void buttonNext_Click(object sender, EventArgs e)
        {
            try
            {
                switch (m_CurState)
                {
                    case WizState.Intro:
                        m_CurState = WizState.Scan;
                        SetButtonStates();
                        this.tabControlMain.SelectedTab = tabScan;
                        // Throws when the server, its Root or the base path is null. The worker is
                        // then never started.
                        CheckParameters p = new CheckParameters(m_system, m_BasePath, checkScanNew.Checked, checkScanObsolete.Checked);
                          bgwScan.RunWorkerAsync(p);

                        break;
                    case WizState.Scan:
                        SetButtonStates();
                        break;
                    case WizState.Results:

                        this.RunCapture = checkRunCapture.Checked;
                        this.DialogResult = DialogResult.OK;
                        break;
                }
            }
            catch (Exception x)
            {
                // If the scan could not start, a failed result is sent through the normal
                // completion handler, so the error appears on the Results page.
                if (m_CurState == WizState.Scan && !bgwScan.IsBusy)
                {
                    bgwScan_RunWorkerCompleted(this, new RunWorkerCompletedEventArgs(new CheckResult(false, x.GetType().ToString() + ": " + x.Message), null, false));
                }
                this.tabControlMain.SelectedTab = tabResults;
            }
        }

        private void buttonCancel_Click(object sender, EventArgs e)
        {
            try
            {
                // Cancel is refused while the scan runs. In Results, SetButtonStates has already
                // disabled the button.
                if (m_CurState != WizState.Scan && !bgwScan.IsBusy)
                {
                    DialogResult = DialogResult.Cancel;
                }
            }
            catch
            {
            }
        }

        /// <summary>
        /// Ticking or clearing either scan box re-checks whether Next can be enabled.
        /// </summary>
        private void checkScanObsolete_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                SetButtonStates();
            }
            catch
            {
            }
        }

        private void checkScanNew_CheckedChanged(object sender, EventArgs e)
        {
            try
            {
                SetButtonStates();
            }
            catch
            {
            }

        }

        /// <summary>
        /// Sets the buttons for each state. In Intro, Cancel is enabled and Next needs at least one
        /// scan box ticked, otherwise a red hint is shown. In Scan, both buttons are disabled. In
        /// Results, only Finish is enabled.
        /// </summary>
        private void SetButtonStates()
        {
            try
            {
                switch (m_CurState)
                {
                    case WizState.Intro:

                        buttonCancel.Enabled = true;
                        if (checkScanNew.Checked || checkScanObsolete.Checked)
                        {
                            buttonNext.Enabled = true;
                            this.labelHint.Visible = false;
                        }
                        else
                        {
                            buttonNext.Enabled = false;
                            this.labelHint.Visible = true;
                            this.labelHint.Text = "Select a scan to proceed.";
                        }
                        buttonNext.Text = "Next >";
                        break;

                    case WizState.Scan:

                        buttonCancel.Enabled = false;
                        buttonNext.Enabled = false;
                        buttonNext.Text = "Next >";
                        this.labelHint.Visible = false;
                        break;

                    case WizState.Results:

                        buttonCancel.Enabled = false;
                        buttonNext.Enabled = true;
                        buttonNext.Text = "Finish";
                        this.labelHint.Visible = false;
                        break;
                }
            }
            catch
            {
            }
        }

        /// <summary>
        /// Disposes the designer container's components along with the form.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Designer layout. labelResult and linkResultShow are hidden row templates at the top of
        /// panelResults. Both scan boxes start ticked, and the worker, button, checkbox and Load
        /// events are wired here.
        /// </summary>
        private void InitializeComponent()
        {
            this.tabResults = new System.Windows.Forms.TabPage();
            this.panelResults = new System.Windows.Forms.Panel();
            this.linkResultShow = new System.Windows.Forms.LinkLabel();
            this.labelResult = new System.Windows.Forms.Label();
            this.checkRunCapture = new System.Windows.Forms.CheckBox();
            this.labelHint = new System.Windows.Forms.Label();
            this.panel1 = new System.Windows.Forms.Panel();
            this.tabControlMain = new System.Windows.Forms.TabControl();
            this.tabIntro = new System.Windows.Forms.TabPage();
            this.label3 = new System.Windows.Forms.Label();
            this.label2 = new System.Windows.Forms.Label();
            this.label1 = new System.Windows.Forms.Label();
            this.checkScanObsolete = new System.Windows.Forms.CheckBox();
            this.checkScanNew = new System.Windows.Forms.CheckBox();
            this.tabScan = new System.Windows.Forms.TabPage();
            this.label4 = new System.Windows.Forms.Label();
            this.buttonCancel = new System.Windows.Forms.Button();
            this.buttonNext = new System.Windows.Forms.Button();
            this.labelDescription = new System.Windows.Forms.Label();
            this.labelTitle = new System.Windows.Forms.Label();
            this.bgwScan = new System.ComponentModel.BackgroundWorker();
            this.tabResults.SuspendLayout();
            this.panelResults.SuspendLayout();
            this.panel1.SuspendLayout();
            this.tabControlMain.SuspendLayout();
            this.tabIntro.SuspendLayout();
            this.tabScan.SuspendLayout();
            this.SuspendLayout();
            // 
            // tabResults
            // 
            this.tabResults.Controls.Add(this.panelResults);
            this.tabResults.Controls.Add(this.checkRunCapture);
            this.tabResults.Location = new System.Drawing.Point(4, 26);
            this.tabResults.Name = "tabResults";
            this.tabResults.Padding = new System.Windows.Forms.Padding(3);
            this.tabResults.Size = new System.Drawing.Size(530, 428);
            this.tabResults.TabIndex = 1;
            this.tabResults.Text = "results";
            this.tabResults.UseVisualStyleBackColor = true;
            // 
            // panelResults
            // 
            this.panelResults.Controls.Add(this.linkResultShow);
            this.panelResults.Controls.Add(this.labelResult);
            this.panelResults.Location = new System.Drawing.Point(6, 6);
            this.panelResults.Name = "panelResults";
            this.panelResults.Size = new System.Drawing.Size(518, 280);
            this.panelResults.TabIndex = 2;
            // 
            // linkResultShow
            // 
            this.linkResultShow.AutoSize = true;
            this.linkResultShow.Location = new System.Drawing.Point(416, 11);
            this.linkResultShow.Name = "linkResultShow";
            this.linkResultShow.Size = new System.Drawing.Size(63, 14);
            this.linkResultShow.TabIndex = 1;
            this.linkResultShow.TabStop = true;
            this.linkResultShow.Text = "(show...)";
            // 
            // labelResult
            // 
            this.labelResult.Location = new System.Drawing.Point(14, 11);
            this.labelResult.Name = "labelResult";
            this.labelResult.Size = new System.Drawing.Size(383, 39);
            this.labelResult.TabIndex = 0;
            this.labelResult.Text = "label4";
            this.labelResult.Visible = false;
            // 
            // checkRunCapture
            // 
            this.checkRunCapture.AutoSize = true;
            this.checkRunCapture.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.checkRunCapture.Location = new System.Drawing.Point(23, 315);
            this.checkRunCapture.Name = "checkRunCapture";
            this.checkRunCapture.Size = new System.Drawing.Size(137, 18);
            this.checkRunCapture.TabIndex = 1;
            this.checkRunCapture.Text = "Run capture now";
            this.checkRunCapture.UseVisualStyleBackColor = true;
            // 
            // labelHint
            // 
            this.labelHint.ForeColor = System.Drawing.Color.Red;
            this.labelHint.Location = new System.Drawing.Point(99, 568);
            this.labelHint.Name = "labelHint";
            this.labelHint.Size = new System.Drawing.Size(243, 39);
            this.labelHint.TabIndex = 14;
            this.labelHint.Text = "hint";
            this.labelHint.Visible = false;
            // 
            // panel1
            // 
            this.panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D;
            this.panel1.Controls.Add(this.tabControlMain);
            this.panel1.ForeColor = System.Drawing.Color.Black;
            this.panel1.Location = new System.Drawing.Point(13, 102);
            this.panel1.Name = "panel1";
            this.panel1.Size = new System.Drawing.Size(548, 468);
            this.panel1.TabIndex = 15;
            // 
            // tabControlMain
            // 
            this.tabControlMain.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.tabControlMain.Appearance = System.Windows.Forms.TabAppearance.FlatButtons;
            this.tabControlMain.Controls.Add(this.tabIntro);
            this.tabControlMain.Controls.Add(this.tabScan);
            this.tabControlMain.Controls.Add(this.tabResults);
            this.tabControlMain.Location = new System.Drawing.Point(3, 3);
            this.tabControlMain.Name = "tabControlMain";
            this.tabControlMain.SelectedIndex = 0;
            this.tabControlMain.Size = new System.Drawing.Size(538, 458);
            this.tabControlMain.SizeMode = System.Windows.Forms.TabSizeMode.Fixed;
            this.tabControlMain.TabIndex = 6;
            this.tabControlMain.TabStop = false;
            // 
            // tabIntro
            // 
            this.tabIntro.Controls.Add(this.label3);
            this.tabIntro.Controls.Add(this.label2);
            this.tabIntro.Controls.Add(this.label1);
            this.tabIntro.Controls.Add(this.checkScanObsolete);
            this.tabIntro.Controls.Add(this.checkScanNew);
            this.tabIntro.Location = new System.Drawing.Point(4, 26);
            this.tabIntro.Name = "tabIntro";
            this.tabIntro.Size = new System.Drawing.Size(530, 428);
            this.tabIntro.TabIndex = 3;
            this.tabIntro.Text = "intro";
            this.tabIntro.UseVisualStyleBackColor = true;
            // 
            // label3
            // 
            this.label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle;
            this.label3.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label3.ForeColor = System.Drawing.Color.Black;
            this.label3.Location = new System.Drawing.Point(18, 302);
            this.label3.Name = "label3";
            this.label3.Padding = new System.Windows.Forms.Padding(10);
            this.label3.Size = new System.Drawing.Size(490, 110);
            this.label3.TabIndex = 4;
            this.label3.Text = "Important Warning:\r\n\r\nBefore proceeding, please ensure the entire network has been discovered. This tool cannot detect rings, nodes, or units that are undiscovered.";
            // 
            // label2
            // 
            this.label2.Location = new System.Drawing.Point(218, 163);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(290, 124);
            this.label2.TabIndex = 3;
            this.label2.Text = "Scan for config files in the \"Current Unit Config Files\" folder that belong to units that have been erased from the network. \r\n\r\nThese files will be moved into the \"Archived Unit Config Files\" folder.";
            // 
            // label1
            // 
            this.label1.Location = new System.Drawing.Point(218, 30);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(290, 116);
            this.label1.TabIndex = 2;
            this.label1.Text = "Scan for units that have not been backed up in the \"Current Unit Config Files\" folder.\r\n\r\nIf any are found, you will be asked if you want to capture these config files following the scan.\r\n";
            // 
            // checkScanObsolete
            // 
            this.checkScanObsolete.CheckAlign = System.Drawing.ContentAlignment.TopLeft;
            this.checkScanObsolete.Checked = true;
            this.checkScanObsolete.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkScanObsolete.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.checkScanObsolete.Location = new System.Drawing.Point(27, 163);
            this.checkScanObsolete.Name = "checkScanObsolete";
            this.checkScanObsolete.Size = new System.Drawing.Size(160, 60);
            this.checkScanObsolete.TabIndex = 1;
            this.checkScanObsolete.Text = "Clean up obsolete files";
            this.checkScanObsolete.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            this.checkScanObsolete.UseVisualStyleBackColor = true;
            this.checkScanObsolete.CheckedChanged += new System.EventHandler(this.checkScanObsolete_CheckedChanged);
            // 
            // checkScanNew
            // 
            this.checkScanNew.CheckAlign = System.Drawing.ContentAlignment.TopLeft;
            this.checkScanNew.Checked = true;
            this.checkScanNew.CheckState = System.Windows.Forms.CheckState.Checked;
            this.checkScanNew.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.checkScanNew.Location = new System.Drawing.Point(27, 30);
            this.checkScanNew.Name = "checkScanNew";
            this.checkScanNew.Size = new System.Drawing.Size(160, 52);
            this.checkScanNew.TabIndex = 0;
            this.checkScanNew.Text = "Scan for new units";
            this.checkScanNew.TextAlign = System.Drawing.ContentAlignment.TopLeft;
            this.checkScanNew.UseVisualStyleBackColor = true;
            this.checkScanNew.CheckedChanged += new System.EventHandler(this.checkScanNew_CheckedChanged);
            // 
            // tabScan
            // 
            this.tabScan.Controls.Add(this.label4);
            this.tabScan.Location = new System.Drawing.Point(4, 26);
            this.tabScan.Name = "tabScan";
            this.tabScan.Padding = new System.Windows.Forms.Padding(3);
            this.tabScan.Size = new System.Drawing.Size(530, 428);
            this.tabScan.TabIndex = 4;
            this.tabScan.Text = "scan";
            this.tabScan.UseVisualStyleBackColor = true;
            // 
            // label4
            // 
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(39, 61);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(184, 14);
            this.label4.TabIndex = 0;
            this.label4.Text = "Running scan, please wait...";
            // 
            // buttonCancel
            // 
            this.buttonCancel.Location = new System.Drawing.Point(468, 576);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Size = new System.Drawing.Size(86, 31);
            this.buttonCancel.TabIndex = 13;
            this.buttonCancel.Text = "Cancel";
            this.buttonCancel.UseVisualStyleBackColor = true;
            this.buttonCancel.Click += new System.EventHandler(this.buttonCancel_Click);
            // 
            // buttonNext
            // 
            this.buttonNext.Location = new System.Drawing.Point(376, 576);
            this.buttonNext.Name = "buttonNext";
            this.buttonNext.Size = new System.Drawing.Size(86, 31);
            this.buttonNext.TabIndex = 12;
            this.buttonNext.Text = "Next >";
            this.buttonNext.UseVisualStyleBackColor = true;
            this.buttonNext.Click += new System.EventHandler(this.buttonNext_Click);
            // 
            // labelDescription
            // 
            this.labelDescription.Location = new System.Drawing.Point(13, 37);
            this.labelDescription.Name = "labelDescription";
            this.labelDescription.Size = new System.Drawing.Size(543, 62);
            this.labelDescription.TabIndex = 10;
            this.labelDescription.Text = "This tool can be used to verify that a complete set of unit configuration data has been saved to disk, as well as clean up old files to be moved to the archive.";
            // 
            // labelTitle
            // 
            this.labelTitle.AutoSize = true;
            this.labelTitle.Font = new System.Drawing.Font("Tahoma", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelTitle.Location = new System.Drawing.Point(12, 9);
            this.labelTitle.Name = "labelTitle";
            this.labelTitle.Size = new System.Drawing.Size(197, 19);
            this.labelTitle.TabIndex = 9;
            this.labelTitle.Text = "Unit Data Folder Check";
            // 
            // bgwScan
            // 
            this.bgwScan.DoWork += new System.ComponentModel.DoWorkEventHandler(this.bgwScan_DoWork);
            this.bgwScan.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(this.bgwScan_RunWorkerCompleted);
            // 
            // UnitDataCaptureFolderCheckForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(573, 617);
            this.Controls.Add(this.labelHint);
            this.Controls.Add(this.panel1);
            this.Controls.Add(this.buttonCancel);
            this.Controls.Add(this.buttonNext);
            this.Controls.Add(this.labelDescription);
            this.Controls.Add(this.labelTitle);
            this.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle;
            this.MaximizeBox = false;
            this.Name = "UnitDataCaptureFolderCheckForm";
            this.Text = "Unit Data Folder Check";
            this.Load += new System.EventHandler(this.UnitDataCaptureFolderCheckForm_Load);
            this.tabResults.ResumeLayout(false);
            this.tabResults.PerformLayout();
            this.panelResults.ResumeLayout(false);
            this.panelResults.PerformLayout();
            this.panel1.ResumeLayout(false);
            this.tabControlMain.ResumeLayout(false);
            this.tabIntro.ResumeLayout(false);
            this.tabScan.ResumeLayout(false);
            this.tabScan.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
