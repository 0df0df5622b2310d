using System;
using System.Windows.Forms;
using Microsoft.ManagementConsole;
using VALREVEX;
using System.IO;
using VALREVEX.Service.Extensions;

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
            this.AddNodeActions();
        }

        protected override void OnShutdown(SyncStatus status) {
        }

        protected override void OnShow() {
        }

        protected override void OnHide() {
        }

        /// <summary>
        /// Passes an action of the actions pane to the operation it names on the selected node.
        /// </summary>
        protected override void OnAction(Action action, AsyncStatus status) {
            VNNode node = ScopeNode as VNNode;
            VNSnapIn snapIn = SnapIn as VNSnapIn;
            if (node == null || snapIn == null || snapIn.m_Server == null || !(action.Tag is int))
                return;
            if ((int)action.Tag == VNActions.Print) {
                // Prints the grid of the view's control (the alarms and log views have one).
                AlarmsView alarms = Control as AlarmsView;
                if (alarms != null)
                    alarms.Print();
                ConfigHistory log = Control as ConfigHistory;
                if (log != null)
                    log.Print();
                return;
            }
            VNActions.Execute(snapIn, node, (int)action.Tag);
        }
        #endregion

        #region Protected Methods
        
        /// <summary>
        /// Clears the pane first so that subclasses calling this base method and then adding items
        /// do not get duplicates.
        /// </summary>
        protected virtual void AddActions() {
            this.ActionsPaneItems.Clear();
            // The last arguments are the action tags; OnAction tells the actions apart by these
            // values. The actions show no image (-1).
            this.ActionsPaneItems.Add(new Action("Start Discovery", "Discover Units", -1, VNActions.StartDiscovery));
            this.ActionsPaneItems.Add(new Action("Stop Discovery", "Stop Units Discovery", -1, VNActions.StopDiscovery));
            this.ActionsPaneItems.Add(new ActionSeparator());
            this.ActionsPaneItems.Add(new Action("Collapse Tree", "Collapse Tree from Selection", -1, VNActions.CollapseTree));
            this.ActionsPaneItems.Add(new Action("Expand Tree", "Expand Tree from Selection", -1, VNActions.ExpandTree));
            this.ActionsPaneItems.Add(new Action("Expand to Units with Alarms", "Expand Units with Alarms", -1, VNActions.ExpandToAlarms));
            this.ActionsPaneItems.Add(new ActionSeparator());
            this.ActionsPaneItems.Add(new Action("Log In", "Toggle User Session", -1, VNActions.LogIn));
            this.ActionsPaneItems.Add(new Action("Active Services", "Display Active Services", -1, VNActions.ActiveServices));
            this.ActionsPaneItems.Add(new Action("Connections", "Display Serial, XPort and Modem Connections", -1, VNActions.Connections));
            this.ActionsPaneItems.Add(new ActionSeparator());
            // File menu items
            this.ActionsPaneItems.Add(new Action("Print", "Print", -1, VNActions.Print));
            this.ActionsPaneItems.Add(new Action("Save", "Save", -1, VNActions.Save));
            this.ActionsPaneItems.Add(new Action("Restore", "Restore", -1, VNActions.Restore));
        }

        /// <summary>
        /// Adds the operations the selected node supports (tags 42 and up).
        /// </summary>
        protected virtual void AddNodeActions() {
            VNNode node = ScopeNode as VNNode;
            VNSnapIn snapIn = SnapIn as VNSnapIn;
            if (node == null || snapIn == null)
                return;
            bool first = true;
            foreach (var item in VNActions.NodeActions(snapIn, node)) {
                if (first)
                    this.ActionsPaneItems.Add(new ActionSeparator());
                first = false;
                this.ActionsPaneItems.Add(new Action(item.Value, item.Value, -1, item.Key));
            }
        }

        /// <summary>
        /// Fills the view with the hosted control and gives it the snap-in's server; the view's
        /// snap-in must be a VNSnapIn or the cast throws. The control shows the node's entity.
        /// </summary>
        protected virtual void InitializeControl<T>() 
            where T: Control, IViewControl {

            T control = (T)Control;
            if (control != null) {
                control.Dock = DockStyle.Fill;
                VNNode node = ScopeNode as VNNode;
                if (node != null && node.Data != null)
                    control.Entity = node.Data.LeftMost();
                control.H7System = ((VNSnapIn)SnapIn).m_Server;
            }
        }
        #endregion
    }
}
