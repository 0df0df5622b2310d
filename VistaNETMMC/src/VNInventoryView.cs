/*
 * MMC form view that hosts the InventoryView control, sets it up after base initialization and
 * deactivates it whenever the view is hidden.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNInventoryView : VNView {

        public VNInventoryView()
            : base() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);

            this.InitializeControl<InventoryView>();
        }

        protected override void OnHide() {
            InventoryView v = (InventoryView)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
