/*
 * MMC form view that hosts a NodeControl, sets it up after base initialization and deactivates it
 * whenever the view is hidden.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNNodeView : VNView {

        public VNNodeView() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);
            this.InitializeControl<NodeControl>();
        }

        protected override void OnHide() {
            NodeControl v = (NodeControl)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
