using System;
using System.Windows.Forms;
using Microsoft.ManagementConsole;
using VALREVEX;
using System.IO;

namespace Microsoft.ManagementConsole.VistaNET {
    internal class VNView : FormView {


        #region construction
        public VNView() {
            this.AddActions();
        }
        #endregion

        #region Protected overrides
        protected override void OnInitialize(AsyncStatus status) {
            base.OnInitialize(status);
        }

        protected override void OnShutdown(SyncStatus status) {
        }

        protected override void OnShow() {
        }

        protected override void OnHide() {
        }
        #endregion

        #region Protected Methods
        
        /// <summary>
        /// Clears the pane first so that subclasses calling this base method and then adding items
        /// do not get duplicates.
        /// </summary>
        protected virtual void AddActions() {
            this.ActionsPaneItems.Clear();
            // The numbers after the labels are the action tags; OnAction handlers tell the actions
            // apart by these values.
            this.ActionsPaneItems.Add(new Action("Start Discovery", "Discover Units", 31));
            this.ActionsPaneItems.Add(new Action("Stop Discovery", "Stop Units Discovery", 32));
            this.ActionsPaneItems.Add(new ActionSeparator());
            this.ActionsPaneItems.Add(new Action("Collapse Tree", "Collapse Tree from Selection", 33));
            this.ActionsPaneItems.Add(new Action("Expand Tree", "Expand Tree from Selection", 34));
            this.ActionsPaneItems.Add(new Action("Expand to Units with Alarms", "Expand Units with Alarms", 35));
            this.ActionsPaneItems.Add(new ActionSeparator());
            this.ActionsPaneItems.Add(new Action("Log In", "Toggle User Session", 36));
            this.ActionsPaneItems.Add(new Action("Active Services", "Display Active Services", 37));
            this.ActionsPaneItems.Add(new Action("Connections", "Display Serial, XPort and Modem Connections", 38));
            this.ActionsPaneItems.Add(new ActionSeparator());
            // File menu items
            this.ActionsPaneItems.Add(new Action("Print", "Print", 39));
            this.ActionsPaneItems.Add(new Action("Save", "Save", 40));
            this.ActionsPaneItems.Add(new Action("Restore", "Restore", 41));
        }

        /// <summary>
        /// Fills the view with the hosted control and gives it the snap-in's server; the view's
        /// snap-in must be a VNSnapIn or the cast throws.
        /// </summary>
        protected virtual void InitializeControl<T>() 
            where T: Control, IViewControl {

            T control = (T)Control;
            if (control != null) {
                control.Dock = DockStyle.Fill;
                control.H7System = ((VNSnapIn)SnapIn).m_Server;
            }
        }
        #endregion
    }
}
