/*
 * MMC form view that hosts the AlarmsView control, sets it up after base initialization and
 * deactivates it each time the view is hidden.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNAlarmsView : VNView {

        public VNAlarmsView()
            : base() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);
            this.InitializeControl<AlarmsView>();
        }

        protected override void OnHide() {
            AlarmsView v = (AlarmsView)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
