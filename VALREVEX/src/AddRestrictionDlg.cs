/*
 * A modal dialog that collects one access restriction: whether it applies to local access or to an
 * NMS range of ring/node addresses, and which unit types it covers. The constructor builds the
 * controls, fills the unit-type list, labels the network buttons from the server's fibre format,
 * and syncs the list with the unit radio buttons. Callers read StartNodeID, EndNodeID and
 * UnitTypes, which are computed from the controls each time they are read. ValidateNumerics runs
 * on every numeric change so that the range end never falls below its start.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Drawing;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;

namespace VALREVEX {
    public class AddRestrictionDlg : Form {
        /// <summary>
        /// Asked for its fibre data format when labelling the network buttons; the constructor
        /// rejects null.
        /// </summary>
        private IServer m_H7System;
        /// <summary>
        /// Maps unit type codes to display names. It is not null-checked, so a null dictionary
        /// throws when PopulateUnitTypes enumerates it.
        /// </summary>
        private Dictionary<uint, string> m_TypeNames;
        private IContainer components;
        internal TableLayoutPanel TableLayoutPanel1;
        internal Button OK_Button;
        internal Button Cancel_Button;
        private RadioButton rbT1mxE1mx;
        private RadioButton rbSonetSdh;
        private RadioButton rbLocal;
        private RadioButton rbNMS;
        private RadioButton rbSelectedUnits;
        private RadioButton rbAllUnits;
        private ListView UnitTypesListView;
        private ColumnHeader columnUnitType;
        private GroupBox RangeGroupBox;
        private Label lblFrom;
        private Label lblTo;
        private Label lblEndRingNode;
        private Label lblStartRingNode;
        private NumericUpDown EndNodeNumeric;
        private NumericUpDown EndRingNumeric;
        private NumericUpDown StartNodeNumeric;
        private NumericUpDown StartRingNumeric;
        private GroupBox groupBox1;
        private Label label1;

        public AddRestrictionDlg(IServer system, Dictionary<uint, string> TypeNames) {
            if (system == null) {
                throw new ArgumentNullException("system");
            }
            m_H7System = system;
            m_TypeNames = TypeNames;
            InitializeComponent();
            PopulateUnitTypes();
            SetNetworkButtonsText();
            // Runs the handler once with rbAllUnits checked by the designer, so the list starts
            // disabled with every item checked.
            rbSelectedUnits_CheckedChanged(null, null);
        }

        /// <summary>
        /// rbLocal and rbNMS sit in a different radio group from rbSonetSdh and rbT1mxE1mx, so a
        /// network button can stay checked under Local; testing rbLocal first makes Local win. The
        /// result is 0 only if no checked button is found.
        /// </summary>
        public ulong StartNodeID {
            get {
                if (rbLocal.Checked) {
                    return NodeID.Pack(PathType.Local, 0, 0);
                } else if (rbSonetSdh.Checked) {
                    return NodeID.Pack(PathType.SonetSdh, StartRing, StartNode);
                } else if (rbT1mxE1mx.Checked) {
                    return NodeID.Pack(PathType.Legacy, StartRing, StartNode);
                } else {
                    return 0U;
                }
            }
        }

        /// <summary>
        /// Mirrors StartNodeID but uses the end ring and node.
        /// </summary>
        public ulong EndNodeID {
            get {
                if (rbLocal.Checked) {
                    return NodeID.Pack(PathType.Local, 0, 0);
                } else if (rbSonetSdh.Checked) {
                    return NodeID.Pack(PathType.SonetSdh, EndRing, EndNode);
                } else if (rbT1mxE1mx.Checked) {
                    return NodeID.Pack(PathType.Legacy, EndRing, EndNode);
                } else {
                    return 0U;
                }
            }
        }

        public uint StartRing {
            get {
                return (uint)StartRingNumeric.Value;
            }
        }

        /// <summary>
        /// A node value of 0 reads as 1, so for example ring 3 node 0 starts the range at node 1 of
        /// ring 3.
        /// </summary>
        public uint StartNode {
            get {
                if ((uint)StartNodeNumeric.Value == 0) {
                    return 1;
                }
                return (uint)StartNodeNumeric.Value;
            }
        }

        public uint EndRing {
            get {
                return (uint)EndRingNumeric.Value;
            }
        }

        /// <summary>
        /// A node value of 0 reads as 255, so for example ring 5 node 0 ends the range at the last
        /// node of ring 5.
        /// </summary>
        public uint EndNode {
            get {
                if ((uint)EndNodeNumeric.Value == 0) {
                    return 255;
                }
                return (uint)EndNodeNumeric.Value;
            }
        }

        /// <summary>
        /// Builds a new set on each read. All Units gives {0}; Selected with nothing ticked gives
        /// an empty set. Each Tag holds the dictionary key.
        /// </summary>
        public HashSet<uint> UnitTypes {
            get {
                HashSet<uint> types = new HashSet<uint>();
                if (!rbAllUnits.Checked) {
                    foreach (ListViewItem item in UnitTypesListView.Items) {
                        if (item.Checked) {
                            types.Add(Convert.ToUInt32(item.Tag));
                        }
                    }
                } else {
                    types.Add(0);
                }
                return types;
            }
        }

        /// <summary>
        /// rbLocal has no handler, because checking it unchecks rbNMS, which fires this handler
        /// too.
        /// </summary>
        private void rbNMS_CheckedChanged(object sender, EventArgs e) {
            RangeGroupBox.Enabled = rbNMS.Checked;
        }

        /// <summary>
        /// Disabling the list ticks every item, and enabling it clears them, so a Selected choice
        /// starts empty.
        /// </summary>
        private void rbSelectedUnits_CheckedChanged(object sender, EventArgs e) {
            UnitTypesListView.Enabled = rbSelectedUnits.Checked;
            foreach (ListViewItem item in UnitTypesListView.Items) {
                item.Checked = !UnitTypesListView.Enabled;
            }
        }

        private void rbT1MX_CheckedChanged(object sender, EventArgs e) {
            SetNetworkButtonsText();
        }

        private void rbSonet_CheckedChanged(object sender, EventArgs e) {
            SetNetworkButtonsText();
        }

        /// <summary>
        /// Raw control values are compared. For example, start 2/5 with end 2/0 sets the end node
        /// to 5, even though the end node alone would read as 255. Each assignment fires
        /// ValueChanged again, and that nested pass finds nothing left to change.
        /// </summary>
        private void ValidateNumerics(object sender, EventArgs e) {
            if (EndRingNumeric.Value < StartRingNumeric.Value) {
                EndRingNumeric.Value = StartRingNumeric.Value;
            }
            if (StartRingNumeric.Value == EndRingNumeric.Value && EndNodeNumeric.Value < StartNodeNumeric.Value) {
                EndNodeNumeric.Value = StartNodeNumeric.Value;
            }
        }

        /// <summary>
        /// Both network buttons call this, and a switch fires both handlers. If FibreDataFormat
        /// throws, only the button texts fall back; the ring/node labels keep their previous text.
        /// </summary>
        private void SetNetworkButtonsText() {
            try {
                switch (m_H7System.FibreDataFormat()) {
                    case FibreFormats.Sonet:
                        rbSonetSdh.Text = "SONET";
                        rbT1mxE1mx.Text = "T1MX";
                        break;
                    case FibreFormats.Sdh:
                        rbSonetSdh.Text = "SDH";
                        rbT1mxE1mx.Text = "E1MX";
                        break;
                    default:
                        rbSonetSdh.Text = "SONET/SDH";
                        rbT1mxE1mx.Text = "T1MX/E1MX";
                        break;
                }

                if (rbSonetSdh.Checked) {
                    lblStartRingNode.Text = "Ring/Node";
                } else {
                    lblStartRingNode.Text = "Group/Node";
                }

                lblEndRingNode.Text = lblStartRingNode.Text;
            } catch {
                rbSonetSdh.Text = "SONET/SDH";
                rbT1mxE1mx.Text = "T1MX/E1MX";
            }
        }

        /// <summary>
        /// The list sorts items ascending by text, so they appear in name order rather than
        /// dictionary order.
        /// </summary>
        private void PopulateUnitTypes() {
            foreach (var item in m_TypeNames) {
                ListViewItem newItem = UnitTypesListView.Items.Add(item.Value);
                newItem.Tag = item.Key;
            }
        }

        protected override void Dispose(bool disposing) {
            if (disposing && components != null) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        /// <summary>
        /// Sets the starting state: Local, SONET/SDH and All Units checked; the range box and list
        /// disabled; rings limited to 1–254 and nodes to 0–255.
        /// </summary>
        private void InitializeComponent() {
            this.TableLayoutPanel1 = new System.Windows.Forms.TableLayoutPanel();
            this.OK_Button = new System.Windows.Forms.Button();
            this.Cancel_Button = new System.Windows.Forms.Button();
            this.rbSelectedUnits = new System.Windows.Forms.RadioButton();
            this.rbAllUnits = new System.Windows.Forms.RadioButton();
            this.rbSonetSdh = new System.Windows.Forms.RadioButton();
            this.rbT1mxE1mx = new System.Windows.Forms.RadioButton();
            this.rbLocal = new System.Windows.Forms.RadioButton();
            this.rbNMS = new System.Windows.Forms.RadioButton();
            this.UnitTypesListView = new System.Windows.Forms.ListView();
            this.columnUnitType = new System.Windows.Forms.ColumnHeader();
            this.RangeGroupBox = new System.Windows.Forms.GroupBox();
            this.lblFrom = new System.Windows.Forms.Label();
            this.lblTo = new System.Windows.Forms.Label();
            this.lblEndRingNode = new System.Windows.Forms.Label();
            this.lblStartRingNode = new System.Windows.Forms.Label();
            this.EndNodeNumeric = new System.Windows.Forms.NumericUpDown();
            this.EndRingNumeric = new System.Windows.Forms.NumericUpDown();
            this.StartNodeNumeric = new System.Windows.Forms.NumericUpDown();
            this.StartRingNumeric = new System.Windows.Forms.NumericUpDown();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.label1 = new System.Windows.Forms.Label();
            this.TableLayoutPanel1.SuspendLayout();
            this.RangeGroupBox.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.EndNodeNumeric)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.EndRingNumeric)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.StartNodeNumeric)).BeginInit();
            ((System.ComponentModel.ISupportInitialize)(this.StartRingNumeric)).BeginInit();
            this.groupBox1.SuspendLayout();
            this.SuspendLayout();
            // 
            // TableLayoutPanel1
            // 
            this.TableLayoutPanel1.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.TableLayoutPanel1.ColumnCount = 2;
            this.TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.TableLayoutPanel1.ColumnStyles.Add(new System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.TableLayoutPanel1.Controls.Add(this.OK_Button, 0, 0);
            this.TableLayoutPanel1.Controls.Add(this.Cancel_Button, 1, 0);
            this.TableLayoutPanel1.Location = new System.Drawing.Point(156, 338);
            this.TableLayoutPanel1.Name = "TableLayoutPanel1";
            this.TableLayoutPanel1.RowCount = 1;
            this.TableLayoutPanel1.RowStyles.Add(new System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50F));
            this.TableLayoutPanel1.Size = new System.Drawing.Size(146, 29);
            this.TableLayoutPanel1.TabIndex = 19;
            // 
            // OK_Button
            // 
            this.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.OK_Button.DialogResult = System.Windows.Forms.DialogResult.OK;
            this.OK_Button.Location = new System.Drawing.Point(3, 3);
            this.OK_Button.Name = "OK_Button";
            this.OK_Button.Size = new System.Drawing.Size(67, 23);
            this.OK_Button.TabIndex = 1;
            this.OK_Button.Text = "OK";
            // 
            // Cancel_Button
            // 
            this.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None;
            this.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel;
            this.Cancel_Button.Location = new System.Drawing.Point(76, 3);
            this.Cancel_Button.Name = "Cancel_Button";
            this.Cancel_Button.Size = new System.Drawing.Size(67, 23);
            this.Cancel_Button.TabIndex = 0;
            this.Cancel_Button.Text = "Cancel";
            // 
            // rbSelectedUnits
            // 
            this.rbSelectedUnits.AutoSize = true;
            this.rbSelectedUnits.Location = new System.Drawing.Point(108, 19);
            this.rbSelectedUnits.Name = "rbSelectedUnits";
            this.rbSelectedUnits.Size = new System.Drawing.Size(103, 17);
            this.rbSelectedUnits.TabIndex = 25;
            this.rbSelectedUnits.Text = "Selected Unit(s):";
            this.rbSelectedUnits.UseVisualStyleBackColor = true;
            this.rbSelectedUnits.CheckedChanged += new System.EventHandler(this.rbSelectedUnits_CheckedChanged);
            // 
            // rbAllUnits
            // 
            this.rbAllUnits.AutoSize = true;
            this.rbAllUnits.Checked = true;
            this.rbAllUnits.Location = new System.Drawing.Point(12, 19);
            this.rbAllUnits.Name = "rbAllUnits";
            this.rbAllUnits.Size = new System.Drawing.Size(63, 17);
            this.rbAllUnits.TabIndex = 24;
            this.rbAllUnits.TabStop = true;
            this.rbAllUnits.Text = "All Units";
            this.rbAllUnits.UseVisualStyleBackColor = true;
            // 
            // rbSonetSdh
            // 
            this.rbSonetSdh.AutoSize = true;
            this.rbSonetSdh.Checked = true;
            this.rbSonetSdh.Location = new System.Drawing.Point(12, 19);
            this.rbSonetSdh.Name = "rbSonetSdh";
            this.rbSonetSdh.Size = new System.Drawing.Size(90, 17);
            this.rbSonetSdh.TabIndex = 23;
            this.rbSonetSdh.TabStop = true;
            this.rbSonetSdh.Text = "SONET/SDH";
            this.rbSonetSdh.UseVisualStyleBackColor = true;
            this.rbSonetSdh.CheckedChanged += new System.EventHandler(this.rbSonet_CheckedChanged);
            // 
            // rbT1mxE1mx
            // 
            this.rbT1mxE1mx.AutoSize = true;
            this.rbT1mxE1mx.Location = new System.Drawing.Point(108, 19);
            this.rbT1mxE1mx.Name = "rbT1mxE1mx";
            this.rbT1mxE1mx.Size = new System.Drawing.Size(88, 17);
            this.rbT1mxE1mx.TabIndex = 24;
            this.rbT1mxE1mx.Text = "T1MX/E1MX";
            this.rbT1mxE1mx.UseVisualStyleBackColor = true;
            this.rbT1mxE1mx.CheckedChanged += new System.EventHandler(this.rbT1MX_CheckedChanged);
            // 
            // rbLocal
            // 
            this.rbLocal.AutoSize = true;
            this.rbLocal.Checked = true;
            this.rbLocal.Location = new System.Drawing.Point(124, 12);
            this.rbLocal.Name = "rbLocal";
            this.rbLocal.Size = new System.Drawing.Size(89, 17);
            this.rbLocal.TabIndex = 25;
            this.rbLocal.TabStop = true;
            this.rbLocal.Text = "Local Access";
            this.rbLocal.UseVisualStyleBackColor = true;
            // 
            // rbNMS
            // 
            this.rbNMS.AutoSize = true;
            this.rbNMS.Location = new System.Drawing.Point(219, 12);
            this.rbNMS.Name = "rbNMS";
            this.rbNMS.Size = new System.Drawing.Size(49, 17);
            this.rbNMS.TabIndex = 26;
            this.rbNMS.Text = "NMS";
            this.rbNMS.UseVisualStyleBackColor = true;
            this.rbNMS.CheckedChanged += new System.EventHandler(this.rbNMS_CheckedChanged);
            // 
            // UnitTypesListView
            // 
            this.UnitTypesListView.BackColor = System.Drawing.SystemColors.Window;
            this.UnitTypesListView.CheckBoxes = true;
            this.UnitTypesListView.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.columnUnitType});
            this.UnitTypesListView.Enabled = false;
            this.UnitTypesListView.FullRowSelect = true;
            this.UnitTypesListView.GridLines = true;
            this.UnitTypesListView.HeaderStyle = System.Windows.Forms.ColumnHeaderStyle.Nonclickable;
            this.UnitTypesListView.LabelWrap = false;
            this.UnitTypesListView.Location = new System.Drawing.Point(126, 39);
            this.UnitTypesListView.MultiSelect = false;
            this.UnitTypesListView.Name = "UnitTypesListView";
            this.UnitTypesListView.Size = new System.Drawing.Size(123, 159);
            this.UnitTypesListView.Sorting = System.Windows.Forms.SortOrder.Ascending;
            this.UnitTypesListView.TabIndex = 26;
            this.UnitTypesListView.UseCompatibleStateImageBehavior = false;
            this.UnitTypesListView.View = System.Windows.Forms.View.Details;
            // 
            // columnUnitType
            // 
            this.columnUnitType.Text = "Unit Type";
            this.columnUnitType.Width = 97;
            // 
            // RangeGroupBox
            // 
            this.RangeGroupBox.Controls.Add(this.lblFrom);
            this.RangeGroupBox.Controls.Add(this.rbT1mxE1mx);
            this.RangeGroupBox.Controls.Add(this.lblTo);
            this.RangeGroupBox.Controls.Add(this.rbSonetSdh);
            this.RangeGroupBox.Controls.Add(this.lblEndRingNode);
            this.RangeGroupBox.Controls.Add(this.lblStartRingNode);
            this.RangeGroupBox.Controls.Add(this.EndNodeNumeric);
            this.RangeGroupBox.Controls.Add(this.EndRingNumeric);
            this.RangeGroupBox.Controls.Add(this.StartNodeNumeric);
            this.RangeGroupBox.Controls.Add(this.StartRingNumeric);
            this.RangeGroupBox.Enabled = false;
            this.RangeGroupBox.Location = new System.Drawing.Point(16, 35);
            this.RangeGroupBox.Name = "RangeGroupBox";
            this.RangeGroupBox.Size = new System.Drawing.Size(282, 87);
            this.RangeGroupBox.TabIndex = 27;
            this.RangeGroupBox.TabStop = false;
            this.RangeGroupBox.Text = "Range";
            // 
            // lblFrom
            // 
            this.lblFrom.Location = new System.Drawing.Point(4, 46);
            this.lblFrom.Name = "lblFrom";
            this.lblFrom.Size = new System.Drawing.Size(32, 20);
            this.lblFrom.TabIndex = 9;
            this.lblFrom.Text = "from";
            this.lblFrom.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblTo
            // 
            this.lblTo.Location = new System.Drawing.Point(145, 46);
            this.lblTo.Name = "lblTo";
            this.lblTo.Size = new System.Drawing.Size(18, 20);
            this.lblTo.TabIndex = 8;
            this.lblTo.Text = "to";
            this.lblTo.TextAlign = System.Drawing.ContentAlignment.TopRight;
            // 
            // lblEndRingNode
            // 
            this.lblEndRingNode.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblEndRingNode.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblEndRingNode.Location = new System.Drawing.Point(175, 66);
            this.lblEndRingNode.Name = "lblEndRingNode";
            this.lblEndRingNode.Size = new System.Drawing.Size(92, 16);
            this.lblEndRingNode.TabIndex = 7;
            this.lblEndRingNode.Text = "Ring/Node";
            this.lblEndRingNode.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // lblStartRingNode
            // 
            this.lblStartRingNode.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.lblStartRingNode.ForeColor = System.Drawing.SystemColors.ControlText;
            this.lblStartRingNode.Location = new System.Drawing.Point(44, 66);
            this.lblStartRingNode.Name = "lblStartRingNode";
            this.lblStartRingNode.Size = new System.Drawing.Size(92, 16);
            this.lblStartRingNode.TabIndex = 6;
            this.lblStartRingNode.Text = "Ring/Node";
            this.lblStartRingNode.TextAlign = System.Drawing.ContentAlignment.TopCenter;
            // 
            // EndNodeNumeric
            // 
            this.EndNodeNumeric.Location = new System.Drawing.Point(223, 42);
            this.EndNodeNumeric.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.EndNodeNumeric.Name = "EndNodeNumeric";
            this.EndNodeNumeric.Size = new System.Drawing.Size(48, 20);
            this.EndNodeNumeric.TabIndex = 5;
            this.EndNodeNumeric.ValueChanged += new System.EventHandler(this.ValidateNumerics);
            // 
            // EndRingNumeric
            // 
            this.EndRingNumeric.Location = new System.Drawing.Point(171, 42);
            this.EndRingNumeric.Maximum = new decimal(new int[] {
            254,
            0,
            0,
            0});
            this.EndRingNumeric.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.EndRingNumeric.Name = "EndRingNumeric";
            this.EndRingNumeric.Size = new System.Drawing.Size(48, 20);
            this.EndRingNumeric.TabIndex = 4;
            this.EndRingNumeric.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.EndRingNumeric.ValueChanged += new System.EventHandler(this.ValidateNumerics);
            // 
            // StartNodeNumeric
            // 
            this.StartNodeNumeric.Location = new System.Drawing.Point(92, 42);
            this.StartNodeNumeric.Maximum = new decimal(new int[] {
            255,
            0,
            0,
            0});
            this.StartNodeNumeric.Name = "StartNodeNumeric";
            this.StartNodeNumeric.Size = new System.Drawing.Size(48, 20);
            this.StartNodeNumeric.TabIndex = 3;
            this.StartNodeNumeric.ValueChanged += new System.EventHandler(this.ValidateNumerics);
            // 
            // StartRingNumeric
            // 
            this.StartRingNumeric.Location = new System.Drawing.Point(40, 42);
            this.StartRingNumeric.Maximum = new decimal(new int[] {
            254,
            0,
            0,
            0});
            this.StartRingNumeric.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.StartRingNumeric.Name = "StartRingNumeric";
            this.StartRingNumeric.Size = new System.Drawing.Size(48, 20);
            this.StartRingNumeric.TabIndex = 2;
            this.StartRingNumeric.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.StartRingNumeric.ValueChanged += new System.EventHandler(this.ValidateNumerics);
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.UnitTypesListView);
            this.groupBox1.Controls.Add(this.rbAllUnits);
            this.groupBox1.Controls.Add(this.rbSelectedUnits);
            this.groupBox1.Location = new System.Drawing.Point(16, 128);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(282, 204);
            this.groupBox1.TabIndex = 28;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Restricted Unit Types";
            // 
            // label1
            // 
            this.label1.AutoSize = true;
            this.label1.Location = new System.Drawing.Point(19, 14);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(99, 13);
            this.label1.TabIndex = 29;
            this.label1.Text = "Set Restrictions for:";
            // 
            // AddRestrictionDlg
            // 
            this.AcceptButton = this.OK_Button;
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.CancelButton = this.Cancel_Button;
            this.ClientSize = new System.Drawing.Size(314, 379);
            this.Controls.Add(this.label1);
            this.Controls.Add(this.groupBox1);
            this.Controls.Add(this.RangeGroupBox);
            this.Controls.Add(this.rbNMS);
            this.Controls.Add(this.rbLocal);
            this.Controls.Add(this.TableLayoutPanel1);
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "AddRestrictionDlg";
            this.ShowIcon = false;
            this.ShowInTaskbar = false;
            this.Text = "Add Restriction";
            this.TableLayoutPanel1.ResumeLayout(false);
            this.RangeGroupBox.ResumeLayout(false);
            this.RangeGroupBox.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.EndNodeNumeric)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.EndRingNumeric)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.StartNodeNumeric)).EndInit();
            ((System.ComponentModel.ISupportInitialize)(this.StartRingNumeric)).EndInit();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
