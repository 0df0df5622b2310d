/*
 * MMC form view for a local unit that hosts a UnitDataContainer, sets it up after base
 * initialization and deactivates it on hide.
 */
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNLocalUnitView : VNView {

        public VNLocalUnitView()
            : base() {
        }

        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);

            this.InitializeControl<UnitDataContainer>();
        }

        protected override void OnHide() {
            UnitDataContainer v = (UnitDataContainer)Control;
            if (v != null) {
                v.Deactivate();
            }
        }
    }
}
