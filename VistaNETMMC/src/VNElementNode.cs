/*
 * Shows a path element as a tree node. Setting Data with an IPathElement copies its ID into the
 * scope and id fields and its Name into the description and caption. Refresh sets a fixed icon
 * before the base refresh, and alarm display is passed on to every child node.
 */
namespace Microsoft.ManagementConsole.VistaNET {
    /** 
     * <summary>Path Element Node</summary>
     */
	public class VNElementNode : VNNode {

        /**
         * <summary>Initialize an object of type <c>VNElementNode</c></summary>
         */
		public VNElementNode() {
			DisplayName = "Path Element";
			EnabledStandardVerbs |= StandardVerbs.Refresh;
		}

        protected override void AddViews() {
		    AddView("Unit",      typeof(VNUnitView),      typeof(VALREVEX.UnitDataContainer));
		    AddView("Alarms",    typeof(VNAlarmsView),    typeof(VALREVEX.AlarmsView));
		    AddView("Inventory", typeof(VNInventoryView), typeof(VALREVEX.InventoryView));
		    AddView("Log",       typeof(VNLogView),       typeof(VALREVEX.ConfigHistory));
		    // The Unit view, registered first, becomes the default.
		    ViewDescriptions.DefaultIndex = 0;
		}

        public override object Data {
			set {
				m_Data = value;
				if (m_Data != null) {
					// A non-null value that is not an IPathElement makes this cast throw.
					global::VALREVEX.Service.Data.IPathElement pathElement = (VALREVEX.Service.Data.IPathElement) m_Data;
					if (pathElement != null) {
						m_DataScope = pathElement.ID;
						m_DataDescription = pathElement.Name;
						m_DataId = pathElement.ID;

						string t0 = pathElement.Name;
						if (DisplayName != t0) {DisplayName = t0;}
					}
				}
			}
		}

        public override void Refresh() {
			if (m_Data == null) {return;}
            try {
                // Every path element uses icon 3, SelectedImageIndex follows so selection keeps
                // the same icon, and any exception here, including from base.Refresh, is
                // discarded.
                int idx = 3;
                if (ImageIndex != idx) {
                    ImageIndex = idx;
                    SelectedImageIndex = ImageIndex;
                }
                base.Refresh();
            } catch {}
        }

        public override bool SupportsNodeSearch {
			get {return true;}
		}

        public override VALREVEX.TreeNodeTypes TreeNodeType {
			get {
				return global::VALREVEX.TreeNodeTypes.PathElement;
			}
		}

        public override void OnShowAlarms() {
			foreach (VNNode node in Nodes) {
				node.OnShowAlarms();
			}
		}

	}
}
