/*
 * MMC form view that hosts the SystemMap control, sets it up after base initialization and
 * deactivates it whenever the view is hidden.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNSonetMapView : VNView {

        public VNSonetMapView()
            : base() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);
            this.InitializeControl<SystemMap>();
        }

        protected override void OnHide() {
            SystemMap v = (SystemMap)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
