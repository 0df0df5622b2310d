/*
 * MMC form view that hosts a UnitDataContainer and deactivates it on hide. It also adds a Set
 * Alias action to both the mode and the regular actions panes.
 */
using System;
using VALREVEX;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNUnitView : VNView {

        public VNUnitView() {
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

        /// <summary>
        /// The VNView constructor calls this method, so it runs before this class's constructor
        /// body. The base clears the pane and adds the standard actions first, so Set Alias comes
        /// last.
        /// </summary>
        protected override void AddActions() {
            base.AddActions();
            this.ModeActionsPaneItems.Add(new Action("Set Alias mode", "Set Alias", -1, VNActions.SetAlias));
            this.ActionsPaneItems.Add(new Action("Set Alias action","Set Alias", -1, VNActions.SetAlias));

        }
    }
}
