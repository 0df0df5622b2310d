/*
 * MMC form view that hosts the ConfigHistory control, sets it up after base initialization and
 * deactivates it whenever the view is hidden.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNLogView : VNView {

        public VNLogView()
            : base() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);

            this.InitializeControl<ConfigHistory>();
        }

        protected override void OnHide() {
            ConfigHistory v = (ConfigHistory)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
