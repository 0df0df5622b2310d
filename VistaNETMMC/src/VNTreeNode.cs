/*
 * Binds an ITreeNode record to a node of the console tree. Setting Data derives the caption,
 * highlight colors and scope and id fields. Refresh rebuilds children, icon and base state only
 * when the record's Signature changes. Selection and unit-window handlers pass the record's ID to
 * the given controls, NodeByID searches this node and then its searchable children depth first,
 * and WindowCaption builds a caption from the left or right unit.
 */
using System;
using System.Collections.Generic;
using System.Drawing;
using VALREVEX.Service.Extensions;

namespace Microsoft.ManagementConsole.VistaNET {
    /** 
     * <summary>Main Tree Node</summary>
     */
	public class VNTreeNode : VNNode {

        /**
         * <summary>Initialize an object of type <c>VNTreeNode</c></summary>
         */
		public VNTreeNode() {
			DisplayName = "Unit";
			EnabledStandardVerbs |= StandardVerbs.Refresh;
		}

        protected override void AddViews() {
		    AddView("Unit",      typeof(VNUnitView),      typeof(VALREVEX.UnitDataContainer));
		    AddView("Alarms",    typeof(VNAlarmsView),    typeof(VALREVEX.AlarmsView));
		    AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
		    AddView("Log",       typeof(VNLogView),       typeof(VALREVEX.ConfigHistory));
		    ViewDescriptions.DefaultIndex = 0;
		}

        public override object Data {
			set {
				m_Data = value;
				if (m_Data != null) {
					global::VALREVEX.Service.Data.ITreeNode treeNode = (VALREVEX.Service.Data.ITreeNode)m_Data;
					m_DataScope = treeNode.NodeID();
					m_DataId = treeNode.ID;

					// The caption is Type alone when Alias is empty, else "Alias (Type)"; with
					// Type "X", Alias "A" and ShortPathElements "P" it becomes "A (X) [P]".
					string t0 = ""; string t1 = treeNode.Type; string t2 = treeNode.Alias;
					if (String.IsNullOrEmpty(t2)) {t0 = String.Format("{0}", t1);}
						else {t0 = String.Format("{0} ({1})", t2, t1);}

					string t3 = treeNode.ShortPathElements; if (!String.IsNullOrEmpty(t3)) {t0 = String.Format("{0} [{1}]", t0, t3);}
					// A non-zero alternate id appends its node-id string in brackets, with no
					// space after an existing path part, giving "A (X) [P][id]" or "A (X) [id]".
					ulong  t4 = treeNode.AlternateTreeNodeID; if (t4 != 0) {t0 = String.Format((!String.IsNullOrEmpty(t3) ? "{0}[{1}]" : "{0} [{1}]"), t0, global::VALREVEX.Static.GetNodeIDString(VALREVEX.Static.GetNodeIDFromTreeNodeID(AlternateTreeNodeID)));}
					bool t5 = treeNode.Level0;

					// The text is reassigned only when it differs, and NodeTextChanged is raised
					// only for the selected node.
					if (DisplayName != t0) {
						DisplayName = t0;
						if (IsSelected) {NodeTextChanged();}
					}

					// Level0 nodes get black on yellow; once a node stops being Level0, colors
					// reset only if the background is still yellow.
					if (t5 == false && BackColor == Color.Yellow) {
						BackColor = Color.Empty;
						ForeColor = Color.Empty;
					}
					if (t5) {
						BackColor = Color.Yellow;
						ForeColor = Color.Black;
					}

				}
			}
		}

        public override void Refresh() {
			if (m_Data == null) {return;}

            try {
            uint signature = ((VALREVEX.Service.Data.ITreeNode)m_Data).Signature;
            // An unchanged Signature skips all of this; the signature is stored first, so a pass
            // that throws part way is not repeated until it changes again.
            if (signature != m_DataSignature) {
                m_DataSignature = signature;

                IList<global::VALREVEX.Service.Data.IPathElement> ringNode = null;
		        if (ringNode != null && ringNode.Count > 0) {
                    Refresh<global::VALREVEX.Service.Data.IPathElement, IList<global::VALREVEX.Service.Data.IPathElement>, VNElementNode>(ringNode);
                } else {
                    IList<global::VALREVEX.Service.Data.ITreeNode> Children = ((VALREVEX.Service.Data.ITreeNode)m_Data).Children;
                    Refresh<global::VALREVEX.Service.Data.ITreeNode, IList<global::VALREVEX.Service.Data.ITreeNode>, VNTreeNode>(Children);
                }

                // The icon index is the record's Image value, and OnShowAlarms compares ImageIndex
                // with AlarmStates, so the icon carries the alarm state.
                int idx = (int) ((VALREVEX.Service.Data.ITreeNode) m_Data).Image;
                if (ImageIndex != idx) {
                    ImageIndex = idx;
                    SelectedImageIndex = ImageIndex;
                }
                
                base.Refresh();
            }
            } catch {}
        }

        public override bool SupportsAlias {
			get {return true;}
		}

        public override bool SupportsLeftUnitWindow {
			get {return true;}
		}

        public override bool SupportsRightUnitWindow {
			get {
				if (m_Data != null) {
					global::VALREVEX.Service.Data.ITreeNode tmp = (VALREVEX.Service.Data.ITreeNode) m_Data;
					// The right window is offered only when the record has a RightUnit.
					if (tmp != null && tmp.RightUnit != null) {
						return true;
					}
				}
				return false;
			}
		}

        public override bool SupportsLocateUnit {
			get {return AlternateTreeNodeID != 0;}
		}

        public override bool SupportsNodeSearch {
			get {return true;}
		}

        private ulong RightUnitID {
			get {
				// Both unit ids read as 0 without a record, and NodeByID compares against them.
				if (m_Data == null) {return 0;}
				global::VALREVEX.Service.Data.ITreeNode t0 = (global::VALREVEX.Service.Data.ITreeNode) m_Data;
                return t0.RightUnitID;
			}
		}

        private ulong LeftUnitID {
			get {
				if (m_Data == null) {return 0;}
				global::VALREVEX.Service.Data.ITreeNode t0 = (global::VALREVEX.Service.Data.ITreeNode) m_Data;
                return t0.LeftUnitID;
			}
		}

        public override ulong AlternateTreeNodeID {
			get {
				if (m_Data == null) {return 0;}
				global::VALREVEX.Service.Data.ITreeNode t0 = (global::VALREVEX.Service.Data.ITreeNode) m_Data;
                if (t0 != null) {
                    return t0.AlternateTreeNodeID;
                }
                return 0;
			}
		}

        public override global::VALREVEX.TreeNodeTypes TreeNodeType {
			get {
				return global::VALREVEX.TreeNodeTypes.Mask;
			}
		}

        public override string Alias {
			get {
				if (m_Data != null) {
                    global::VALREVEX.Service.Data.ITreeNode t0 = (global::VALREVEX.Service.Data.ITreeNode) m_Data;
                    if (t0 != null) {
                        String tmp = t0.Alias;
                        if (!String.IsNullOrEmpty(tmp)) {
                            return tmp;
                        }
                    }
				}
				// An empty record alias falls back to the base alias.
				return base.Alias;
			}
			set {
				if (m_Data != null) {
                    global::VALREVEX.Service.Data.ITreeNode t0 = (global::VALREVEX.Service.Data.ITreeNode) m_Data;
                    if (t0 != null) {
                        // Writes through to the record; the caption is rebuilt from it only when
                        // Data is set again.
                        t0.Alias = value;
                    }
				}
			}
		}

        public override void OnAfterSelect(global::VALREVEX.MainControl control, ref bool SelectedNodeRight) {
			if (control != null) {
				control.CurrentNodeType = TreeNodeType;
				control.SelectedRightSide = SelectedNodeRight;
				control.CurrentNodalScope = DataScope;
				// The record is cast without a null check, so Data must be set before selection
				// reaches here.
				control.CurrentTreeNodeID = (ulong) ((VALREVEX.Service.Data.ITreeNode) m_Data).ID;
				control.Activate();
			}
		}

        public override void OnOpenLeftUnitWindow(global::VALREVEX.UnitControlForm control) {
			if (control != null) {
				control.SelectedRightSide = false;
				global::VALREVEX.Service.Data.ITreeNode t0 = (VALREVEX.Service.Data.ITreeNode) m_Data;
				// t0 is null only when Data is unset, and then the control gets ulong.MaxValue as
				// id.
				control.TreeNodeID = t0 != null ? (ulong) t0.ID : ulong.MaxValue;
				control.Activate();
			}
		}

        public override void OnOpenRightUnitWindow(global::VALREVEX.UnitControlForm control) {
			if (control != null) {
				control.SelectedRightSide = true;
				global::VALREVEX.Service.Data.ITreeNode t0 = (VALREVEX.Service.Data.ITreeNode) m_Data;
				control.TreeNodeID = t0 != null ? (ulong) t0.ID : ulong.MaxValue;
				control.Activate();
			}
		}

        public override void OnShowAlarms() {
			// Relies on AlarmStates ordering: states above ResetAcknowledged scroll the node into
			// view, and children are visited unless this icon is Ok.
			if (ImageIndex > (int)global::VALREVEX.AlarmStates.ResetAcknowledged) {EnsureVisible();}
			if (ImageIndex != (int)global::VALREVEX.AlarmStates.Ok) {
				foreach (VNNode node in Nodes) {
					node.OnShowAlarms();
				}
			}
		}

        public override VNNode NodeByID(UInt64 ID, ref bool SelectedNodeRight) {
			// Own id is checked first, then the left and right unit ids, which also set the side;
			// with no record a search for 0 stops here as left.
			if (DataId == ID) {return this;}
			if (LeftUnitID == ID) {SelectedNodeRight = false; return this;}
			if (RightUnitID == ID) {SelectedNodeRight = true; return this;}
			VNNode node = null;
			foreach (VNNode n in Nodes) {
				// Children that don't support search are skipped; the first match wins, and null
				// comes back when none matches.
				if (n.SupportsNodeSearch) {
					node = n.NodeByID(ID, ref SelectedNodeRight);
					if (node != null) {break;}
				}
			}
			return node;
		}

        public override string WindowCaption(bool side) {
			try {
                global::VALREVEX.Service.Data.ITreeNode t0 = m_Data as global::VALREVEX.Service.Data.ITreeNode;
				if (t0 != null) {
					global::VALREVEX.Service.Data.IUnit h7Unit = side ? t0.RightUnit : t0.LeftUnit;
					if (h7Unit != null) {
						return GetUnitCaption(h7Unit, CompoundAlias);
					}
				}
			} catch {}
			// No record, no unit or any exception gives an empty caption.
			return "";
		}

        private static string GetUnitCaption(VALREVEX.Service.Data.IUnit h7Unit, string treeAlias) {
            if (h7Unit == null) { throw new ArgumentNullException("h7Unit"); }
            string unitCaption = h7Unit.Type;
            string address = h7Unit.Address;
            // With Type "T", Address "A" and alias "X" the caption is "T at A [X]"; empty parts
            // are left out.
            if (!string.IsNullOrEmpty(address)) { unitCaption += " at " + address; }
            if (!string.IsNullOrEmpty(treeAlias)) { unitCaption += " [" + treeAlias + "]"; }
            return unitCaption;
        }

        private string CompoundAlias {
			get {return CombineAlias(RingNodeAlias, Alias);}
		}

    }
}
