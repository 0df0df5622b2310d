/*
 * A dialog that exports ring data from an IServer to an XML file. Assigning H7System fills a
 * multi-select list with rings from the fibre and protxtublar networks. Selecting rings enables
 * Browse, and choosing a save path enables OK. OK calls StoreRings, which looks up each selected
 * ring again on the server and builds an ExternalNetworkStructure.Network of rings, nodes, units,
 * path elements and traffic-flagged inventory groups. XmlSerializer then writes that network to
 * the chosen file. The shared state is the server reference and the chosen path; both must be set
 * before OK writes anything.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.IO;

using System.Windows.Forms;

using VALREVEX.Service.Data;
using VALREVEX.Service.Data.Units;
using VALREVEX.Service.Cached;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Structs;

using VALREVEX.Service.Extensions;

namespace VALREVEX
{
    public class TrafficManagement : Form
    {
        #region Private members

        /// <summary>
        /// The server that rings, nodes and units are read from. It is set only through H7System.
        /// While it is null the list stays unfilled and OK writes nothing.
        /// </summary>
        IServer m_H7System;
        /// <summary>
        /// The save path. It stays empty until a Browse dialog returns OK, and both click handlers
        /// treat an empty path as "no file chosen".
        /// </summary>
        string m_FileName;

        private IContainer components;
        private Label lblGetTraffic;
        internal Button btnBrowse;
        internal Label lblStorePath;
        internal SaveFileDialog SaveInventoryFileDialog;
        internal OpenFileDialog OpenInventoryFileDialog;
        /// <summary>
        /// A ListBox with MultiExtended selection. Its items are the ExternalNetworkStructure.Ring
        /// objects built in PopulateRings, and StoreRings casts SelectedItems back to that type.
        /// </summary>
        private ListBox cbRings;
        private Label label1;
        internal Button btnOK;
        internal Button btnCancel;

        #endregion


        #region Constructors
        public TrafficManagement()
        {
            //
            // Required for Windows Form Designer support
            //
            InitializeComponent();

            // Starting from an empty string rather than null lets the Length checks in btnOK_Click
            // and btnBrowse_Click run before any file is chosen.
            m_FileName = string.Empty;
        }
        #endregion

        #region Properties

        /// <summary>
        /// A write-only property. Each assignment rebuilds the list's DataSource, so any earlier
        /// selection is lost.
        /// </summary>
        public IServer H7System
        {
            set
            {
                // A null value leaves the list as it was, because PopulateRings does nothing
                // without a server.
                m_H7System = value;
                PopulateRings();    //Populates the Rings into a ListBox. Several items can be selected at the same time.
            }
        }
        #endregion


        #region Event Handlers
        /// <summary>
        /// 
        /// </summary>
        /// <param name="ringType"></param>
        /// <param name="ringAlias"></param>
        /// <param name="ringNumber"></param>
        /// <returns></returns>
        private static string GetRingNameAndAlias(string ringType, string ringAlias, byte ringNumber)
        {
            // Builds display text from type, number and optional alias. For example, type "Ring",
            // number 3 and alias "North" give "Ring 3 [North]", and the same without an alias
            // gives "Ring 3". If formatting throws, the exception message is returned as the text.
            try
            {
                // A null or empty alias drops the bracketed suffix.
                if (string.IsNullOrEmpty(ringAlias))
                {
                    return string.Format("{0} {1}", ringType, ringNumber);
                }
                else
                {
                    return string.Format("{0} {1} [{2}]", ringType, ringNumber, ringAlias);
                }
            }
            catch (Exception e)
            {
                return e.Message;
            }
        }



        /// <summary>
        /// 
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnOK_Click(object sender, EventArgs e)
        {
            try
            {
                // Nothing happens until Browse has stored a path, even though the button is also
                // disabled until then.
                if (m_FileName.Length > 0)
                {
                    // The wait cursor is reset in the finally block whether or not writing
                    // succeeds.
                    this.Cursor = Cursors.WaitCursor;
                    if (m_H7System != null)
                    {
                        // StoreRings returns null when there is no server or when building the
                        // network failed; in that case no file is written or changed.
                        ExternalNetworkStructure.Network network = StoreRings();
                        if (network != null)
                        {
                            // The serializer is built for the Network type, so the XML layout
                            // follows that class's public members.
                            System.Xml.Serialization.XmlSerializer writer = new System.Xml.Serialization.XmlSerializer(typeof(ExternalNetworkStructure.Network));

                            // Writes to m_FileName, the path last chosen in the Browse dialog.
                            // StreamWriter creates the file or overwrites an existing
                            // one.
                            System.IO.StreamWriter file = new System.IO.StreamWriter(m_FileName);
                            // This writes the whole network built from the current list selection.
                            // The form stays open afterwards, so OK can be pressed again to
                            // rewrite the file.
                            writer.Serialize(file, network);
                            file.Close();
                        }
                    }
                }
            }
            catch (Exception ex)
            {
                // Any failure, including I/O errors from opening the file, is shown in a message
                // box and the form stays open.
                MessageBox.Show(ex.Message);
            }
            finally
            {
                this.Cursor = Cursors.Default;
            }
        }

        /// <summary>
        /// 
        /// </summary>
        /// <param name="sender"></param>
        /// <param name="e"></param>
        private void btnBrowse_Click(object sender, EventArgs e)
        {
            try
            {
                // Proposes a default name from the current year, month and day with no zero
                // padding, so a single-digit month or day appears as one digit.
                SaveInventoryFileDialog.FileName = string.Format("Traffic_Inventory_for_{0}_{1}_{2}", DateTime.Now.Year, DateTime.Now.Month, DateTime.Now.Day);
                if (SaveInventoryFileDialog.ShowDialog() == DialogResult.OK)
                {
                    // The path is kept in m_FileName and shown in lblStorePath so the user can see
                    // where OK will write.
                    m_FileName = SaveInventoryFileDialog.FileName;
                    lblStorePath.Text = m_FileName;
                }
                // Cancelling the dialog keeps any earlier path, so OK stays enabled if a file was
                // chosen before.
                btnOK.Enabled = m_FileName.Length > 0;
            }
            catch (Exception ex)
            {
                MessageBox.Show(ex.Message);
            }
        }

        /// <summary>
        /// 
        /// </summary>
        /// <returns></returns>
        private ExternalNetworkStructure.Network StoreRings()
        {
            // Any exception thrown outside the inner try blocks reaches the outer catch. There the
            // whole export is abandoned and null is returned, even if some rings were already
            // built.
            try
            {
                // Without a server there is nothing to look up, and the caller treats null as
                // "write nothing".
                if (m_H7System == null)
                {
                    return null;
                }

                //Get the version of the application storing the traffic inventory
                System.Reflection.Assembly asm = System.Reflection.Assembly.GetEntryAssembly();
                System.Version ver = asm.GetName().Version;

                //Prepare our network
                ExternalNetworkStructure.Network network = new ExternalNetworkStructure.Network()
                {
                    CompanyName = m_H7System.Passport.Customer,
                    LastUpdated = DateTime.Now,
                    VistaNETVersion = ver.ToString()
                };

                IRing systemRing;
                ExternalNetworkStructure.Ring ring;
                IList<INode> nodes;

                // Only the ID of each selected list item is used. The ring is fetched from the
                // server again so that node and unit data are current, and a ring the server no
                // longer returns is skipped.
                foreach (ExternalNetworkStructure.Ring selRing in cbRings.SelectedItems)
                {
                    systemRing = m_H7System.RingByID(selRing.ID);
                    if (systemRing != null)
                    {
                        // Type comes from the ring ID through NodeID.GetType, as in PopulateRings,
                        // and Timestamp marks when this export read the ring.
                        ring = new ExternalNetworkStructure.Ring()
                        {
                            ID = systemRing.ID,
                            Number = systemRing.RingNo(),
                            Alias = systemRing.Alias,
                            Type = (uint)NodeID.GetType(systemRing.ID),
                            Timestamp = DateTime.Now
                        };

                        // The ring is added before its nodes are filled in, so a ring with no
                        // nodes is still exported with an empty node list.
                        network.Rings.Add(ring);

                        nodes = systemRing.Nodes;
                        if (nodes != null)
                        {
                            ulong masterNodeID;
                            IEnumerable<VALREVEX.Service.Structs.CbwTieItem> ringState;

                            foreach (INode node in nodes)
                            {
                                if (node != null)
                                {
                                    // Both out values are reset for each node before the call so
                                    // that nothing from the previous node carries over.
                                    masterNodeID = 0;
                                    ringState = null;
                                    node.GetMasterNodeID(out masterNodeID, out ringState);

                                    ExternalNetworkStructure.Node n = new ExternalNetworkStructure.Node()
                                    {
                                        ID = node.ID,
                                        Number = node.NodeNo(),
                                        Alias = node.Alias,
                                        RightNodeID = node.RightNodeID,
                                        MasterNodeID = masterNodeID,
                                        LeftStatus = node.LeftStatus,
                                        RightStatus = node.RightStatus,
                                        Timestamp = DateTime.Now
                                    };

                                    IList<IUnit> units;

                                    //Get the data regarding the optic and sync units
                                    if (node.RootTreeNode != null)
                                    {
                                        if (node.RootTreeNode.OpticChild != null)
                                        {
                                            // A missing optic or sync unit on either side is
                                            // written as ID 0. If there is no RootTreeNode or
                                            // child at all, these IDs keep the Node's defaults.
                                            n.LeftOpticID = node.RootTreeNode.OpticChild.LeftUnit == null ? 0 : node.RootTreeNode.OpticChild.LeftUnit.ID;
                                            n.RightOpticID = node.RootTreeNode.OpticChild.RightUnit == null ? 0 : node.RootTreeNode.OpticChild.RightUnit.ID;
                                        }

                                        if (node.RootTreeNode.SyncChild != null)
                                        {
                                            n.LeftSyncID = node.RootTreeNode.SyncChild.LeftUnit == null ? 0 : node.RootTreeNode.SyncChild.LeftUnit.ID;
                                            n.RightSyncID = node.RootTreeNode.SyncChild.RightUnit == null ? 0 : node.RootTreeNode.SyncChild.RightUnit.ID;
                                        }
                                    }

                                    // The node is added before its units, so a node whose units
                                    // fail to load is still exported.
                                    ring.Nodes.Add(n);

                                    #region Get Group data
                                    if (node.Units != null)
                                    {
                                        units = node.Units;
                                        foreach (IUnit unit in units)
                                        {
                                            if (unit != null)
                                            {
                                                ExternalNetworkStructure.Unit u = new ExternalNetworkStructure.Unit()
                                                {
                                                    ID = unit.ID,
                                                    Alias = unit.Alias,
                                                    Type = unit.Type,
                                                    TypeID = unit.TypeID,
                                                    Address = unit.Address,
                                                    Subpath = unit.Subpath,
                                                    Option = unit.Option,
                                                    SerialNumber = (ulong)unit.SerialNumber,
                                                    Side = unit.Side,
                                                    Version = (short)unit.Version,
                                                    UsedForTM = unit.UsedForTraffic
                                                };

                                                n.Units.Add(u);

                                                // Path elements are read as a general System.Array,
                                                // and each element is unboxed to int.
                                                System.Array elements = unit.PathElements;

                                                if (elements != null)
                                                {
                                                    // The bound is inclusive through GetUpperBound(0). A
                                                    // four-element array gives PathElement IDs 0 to 3,
                                                    // in array order.
                                                    for (int i = 0; i <= elements.GetUpperBound(0); i++)
                                                    {
                                                        u.PathElements.Add(new ExternalNetworkStructure.PathElement()
                                                        {
                                                            ID = i,
                                                            Value = (int)elements.GetValue(i)
                                                        });
                                                    }
                                                }

                                                // Inventory is gathered only for units flagged for
                                                // traffic that are connected now; other units are
                                                // exported without groups.
                                                if (u.UsedForTM && unit.IsConnected)
                                                {
                                                    IList<InventoryItem> data = null;

                                                    //Populate the complete data such that the latest is available.
                                                    try
                                                    {
                                                        // Refreshes all unit data first so the inventory is
                                                        // current. A failure here is ignored, and
                                                        // GetInventory still runs on whatever data the unit
                                                        // already holds.
                                                        if (unit != null)
                                                            unit.CreateAllData(true);
                                                    }
                                                    catch
                                                    {
                                                    }

                                                    // If GetInventory throws, data stays null and the
                                                    // unit is exported with no groups.
                                                    try
                                                    {
                                                        if (unit != null)
                                                        {
                                                            //Only return the items that are marked for use in traffic management
                                                            data = unit.GetInventory((group, datapoint) =>
                                                            {
                                                                // An item is kept only when both its group and its
                                                                // datapoint are flagged for traffic.
                                                                return group.UsedForTraffic && datapoint.UsedForTraffic;
                                                            });
                                                        }
                                                    }
                                                    catch
                                                    {
                                                    }

                                                    if (data != null)
                                                    {
                                                        // Items that share a GroupIndex are collected into
                                                        // one Group. This relies on the list keeping items
                                                        // of the same group next to each other; an index
                                                        // that reappears later becomes a second Group with
                                                        // the same ID.
                                                        int vGroup = -1;
                                                        int oldGroup = -1;
                                                        for (int inventoryNdx = 0; inventoryNdx < data.Count; inventoryNdx++)
                                                        {
                                                            ExternalNetworkStructure.Group g = new ExternalNetworkStructure.Group();

                                                            // Example with group indexes [2, 2, 5]: item 0
                                                            // starts group 2, and the inner loop adds items 0
                                                            // and 1, stopping at item 2. The step back leaves
                                                            // the index at 1, the outer increment moves to 2,
                                                            // and item 2 starts group 5.
                                                            vGroup = data[inventoryNdx].GroupIndex;
                                                            if (oldGroup != vGroup)
                                                            {
                                                                oldGroup = vGroup;
                                                                g = new ExternalNetworkStructure.Group()
                                                                {
                                                                    ID = vGroup,
                                                                    Name = data[inventoryNdx].GroupName
                                                                };

                                                                u.Groups.Add(g);
                                                            }

                                                            try
                                                            {
                                                                bool foundDP = false;
                                                                // The inner loop advances the same index as the
                                                                // outer loop and adds every following item that
                                                                // belongs to the current group.
                                                                for (; inventoryNdx < data.Count && vGroup == data[inventoryNdx].GroupIndex; inventoryNdx++)
                                                                {
                                                                    g.Datapoints.Add(new ExternalNetworkStructure.Datapoint()
                                                                    {
                                                                        Index = data[inventoryNdx].DatapointIndex,
                                                                        ArrayIndex = data[inventoryNdx].ArrayIndex,
                                                                        Name = data[inventoryNdx].DatapointName,
                                                                        Value = data[inventoryNdx].Value == null ? string.Empty : data[inventoryNdx].Value
                                                                    });
                                                                    foundDP = true;
                                                                }

                                                                if (foundDP)
                                                                {
                                                                    // The inner loop stops on the first item of the next
                                                                    // group, or at the end. Stepping back one place
                                                                    // cancels the outer loop's increment, so that item
                                                                    // is not skipped.
                                                                    if (inventoryNdx == data.Count || vGroup != data[inventoryNdx].GroupIndex)
                                                                    {
                                                                        inventoryNdx--;
                                                                    }
                                                                }
                                                            }
                                                            catch (Exception ex)
                                                            {
                                                                // A failure inside one group is shown in
                                                                // lblGetTraffic and the outer loop moves on to the
                                                                // next item, so the remaining groups are still
                                                                // exported.
                                                                lblGetTraffic.Text = ex.Message;
                                                            }
                                                        }
                                                    }
                                                }
                                            }
                                        }
                                    }
                                    #endregion
                                }
                            }
                        }
                    }
                }

                return network;
            }
            catch (Exception ex)
            {
                // The error replaces the "Store to:" caption in lblGetTraffic, and null tells
                // btnOK_Click to write nothing.
                lblGetTraffic.Text = ex.Message;
            }
            finally
            {
                // Cancel is re-enabled on every exit path, whether StoreRings succeeded or failed.
                btnCancel.Enabled = true;
            }
            return null;
        }


        /// <summary>
        /// Closes the form without writing anything. A path chosen earlier is not used.
        /// </summary>
        private void btnCancel_Click(object sender, EventArgs e)
        {
            Close();
        }

        private void cbRings_SelectedIndexChanged(object sender, EventArgs e)
        {
            // Browse is enabled only while at least one ring is selected; this is re-evaluated on
            // each selection change.
            btnBrowse.Enabled = cbRings.SelectedItems.Count > 0;
        }
        #endregion

        #region Private methods

        /// <summary>
        /// Rebuilds the list from two networks. Fibre rings are filtered by optic format, while
        /// protxtublar rings are all added. No exception is caught here, so a failure propagates
        /// out of the H7System setter.
        /// </summary>
        private void PopulateRings()
        {
            if (m_H7System != null)
            {
                System.Collections.ArrayList l = new System.Collections.ArrayList();

                //fetch all rings in the tree
                IList<IRing> rings = m_H7System.NetworkByType(PathType.PATHTYPE_FIBRE).Rings;
                if (rings != null && rings.Count > 0)
                {
                    foreach (IRing ring in rings)
                    {
                        if (ring != null)
                        {
                            // This is set when any node's left or right optic unit uses the NES,
                            // SNE or XBR format, and such a ring is left out. Nodes without a
                            // RootTreeNode or OpticChild never set it.
                            bool hadRingMetro = false;

                            //Rings where a node has an optic unit of one of these formats are left out
                            foreach (INode node in ring.Nodes)
                            {
                                if (node != null)
                                {
                                    if (node.RootTreeNode != null && node.RootTreeNode.OpticChild != null)
                                    {
                                        if (node.RootTreeNode.OpticChild.LeftUnit != null)
                                        {
                                            switch(node.RootTreeNode.OpticChild.LeftUnit.FibreDataFormat)
                                            {
                                                case FibreFormats.OPTIC_FORMAT_NES:
                                                case FibreFormats.OPTIC_FORMAT_SNE:
                                                case FibreFormats.OPTIC_FORMAT_XBR:
                                                    hadRingMetro = true;
                                                    break;
                                            }
                                        }

                                        // The right unit is checked only if the left unit did not
                                        // already exclude the ring.
                                        if (!hadRingMetro && node.RootTreeNode.OpticChild.RightUnit != null)
                                        {
                                            switch (node.RootTreeNode.OpticChild.RightUnit.FibreDataFormat)
                                            {
                                                case FibreFormats.OPTIC_FORMAT_NES:
                                                case FibreFormats.OPTIC_FORMAT_SNE:
                                                case FibreFormats.OPTIC_FORMAT_XBR:
                                                    hadRingMetro = true;
                                                    break;
                                            }
                                        }

                                        // Once a matching unit is found, no more nodes are checked
                                        // for this ring.
                                        if (hadRingMetro)
                                            break;
                                    }
                                }
                            }

                            // A list item carries only ID, number, alias and type. StoreRings uses
                            // the ID to fetch full ring data later.
                            if (!hadRingMetro)
                            {
                                //copy items
                                var r = new ExternalNetworkStructure.Ring()
                                {
                                    ID = ring.ID,
                                    Number = ring.RingNo(),
                                    Alias = ring.Alias,
                                    Type = (uint)NodeID.GetType(ring.ID)
                                };

                                l.Add(r);
                            }
                        }
                    }
                }

                //fetch all rings in the tree
                rings = m_H7System.NetworkByType(PathType.PATHTYPE_PROTXTUBLAR).Rings;
                if (rings != null && rings.Count > 0)
                {
                    foreach (IRing ring in rings)
                    {
                        if (ring != null)
                        {
                            //copy items
                            var r = new ExternalNetworkStructure.Ring()
                            {
                                ID = ring.ID,
                                Number = ring.RingNo(),
                                Alias = ring.Alias,
                                Type = (uint)NodeID.GetType(ring.ID)
                            };

                            l.Add(r);
                        }
                    }
                }

                // The list binds to the Ring objects, displaying their RingNameAndAlias property
                // and using ID as the value.
                if (l.Count > 0)
                {
                    cbRings.DataSource = l;
                    cbRings.DisplayMember = "RingNameAndAlias";
                    cbRings.ValueMember = "ID";
                }
                else
                {
                    // With no eligible rings the data source is cleared instead of bound to an
                    // empty list, so no items remain to select.
                    cbRings.DataSource = null;
                }
            }
        }

        #endregion

        #region Windows Form Designer generated code

        /// <summary>
        /// Disposes the container of designer components when it exists, then lets Form release the
        /// controls.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && components != null)
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// OK is created disabled, so it becomes usable only after Browse stores a path. The ring
        /// list allows extended multi-selection.
        /// </summary>
        private void InitializeComponent()
        {
            this.lblGetTraffic = new Label();
            this.btnBrowse = new Button();
            this.lblStorePath = new Label();
            this.SaveInventoryFileDialog = new SaveFileDialog();
            this.OpenInventoryFileDialog = new OpenFileDialog();
            this.cbRings = new ListBox();
            this.label1 = new Label();
            this.btnOK = new Button();
            this.btnCancel = new Button();
            this.SuspendLayout();
            // 
            // lblGetTraffic
            // 
            this.lblGetTraffic.AutoSize = true;
            this.lblGetTraffic.Location = new Point(13, 183);
            this.lblGetTraffic.Name = "lblGetTraffic";
            this.lblGetTraffic.Size = new Size(50, 13);
            this.lblGetTraffic.TabIndex = 0;
            this.lblGetTraffic.Text = "Store to: ";
            // 
            // btnBrowse
            // 
            this.btnBrowse.Anchor = AnchorStyles.Top | AnchorStyles.Right;
            this.btnBrowse.AutoSize = true;
            this.btnBrowse.Location = new Point(523, 176);
            this.btnBrowse.Name = "btnBrowse";
            this.btnBrowse.Size = new Size(93, 26);
            this.btnBrowse.TabIndex = 4;
            this.btnBrowse.Text = "Browse...";
            this.btnBrowse.Click += new EventHandler(this.btnBrowse_Click);
            // 
            // lblStorePath
            // 
            this.lblStorePath.Anchor = AnchorStyles.Top | AnchorStyles.Left | AnchorStyles.Right;
            this.lblStorePath.BorderStyle = BorderStyle.Fixed3D;
            this.lblStorePath.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.lblStorePath.Location = new Point(102, 165);
            this.lblStorePath.Name = "lblStorePath";
            this.lblStorePath.Size = new Size(410, 53);
            this.lblStorePath.TabIndex = 3;
            this.lblStorePath.TextAlign = ContentAlignment.MiddleLeft;
            // 
            // SaveInventoryFileDialog
            // 
            this.SaveInventoryFileDialog.DefaultExt = "vux";
            this.SaveInventoryFileDialog.Filter = "Traffic Inventory (*.xml)|*.xml";
            // 
            // OpenInventoryFileDialog
            // 
            this.OpenInventoryFileDialog.AddExtension = false;
            this.OpenInventoryFileDialog.DefaultExt = "vux";
            this.OpenInventoryFileDialog.Filter = "Traffic Inventory (*.xml)|*.xml";
            // 
            // cbRings
            // 
            this.cbRings.FormattingEnabled = true;
            this.cbRings.Location = new Point(102, 7);
            this.cbRings.Name = "cbRings";
            this.cbRings.SelectionMode = SelectionMode.MultiExtended;
            this.cbRings.Size = new Size(410, 147);
            this.cbRings.TabIndex = 8;
            this.cbRings.SelectedIndexChanged += new EventHandler(this.cbRings_SelectedIndexChanged);
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new Point(13, 10);
            this.label1.Name = "label1";
            this.label1.Size = new Size(71, 13);
            this.label1.TabIndex = 9;
            this.label1.Text = "Select a Ring";
            // 
            // btnOK
            // 
            this.btnOK.Anchor = AnchorStyles.Top | AnchorStyles.Right;
            this.btnOK.AutoSize = true;
            this.btnOK.Enabled = false;
            this.btnOK.Location = new Point(419, 229);
            this.btnOK.Name = "btnOK";
            this.btnOK.Size = new Size(93, 26);
            this.btnOK.TabIndex = 4;
            this.btnOK.Text = "OK";
            this.btnOK.Click += new EventHandler(this.btnOK_Click);
            // 
            // btnCancel
            // 
            this.btnCancel.Anchor = AnchorStyles.Top | AnchorStyles.Right;
            this.btnCancel.AutoSize = true;
            this.btnCancel.Location = new Point(523, 229);
            this.btnCancel.Name = "btnCancel";
            this.btnCancel.Size = new Size(93, 26);
            this.btnCancel.TabIndex = 4;
            this.btnCancel.Text = "Cancel";
            this.btnCancel.Click += new EventHandler(this.btnCancel_Click);
            // 
            // TrafficManagement
            // 
            this.AutoScaleDimensions = new SizeF(6F, 13F);
            this.AutoScaleMode = AutoScaleMode.Font;
            this.ClientSize = new Size(628, 264);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.cbRings);
            this.Controls.Add(this.btnCancel);
            this.Controls.Add(this.btnOK);
            this.Controls.Add(this.btnBrowse);
            this.Controls.Add(this.lblStorePath);
            this.Controls.Add(this.lblGetTraffic);
            this.Name = "TrafficManagement";
            this.Text = "TrafficManagement";
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion
    }
}
