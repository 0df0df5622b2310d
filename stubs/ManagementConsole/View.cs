// Stand-in for the management console's result views and actions (see SnapIn.cs). The host
// (Host.cs) creates a view for the selected node, hands it its snap-in, node and control, and
// passes the action the user picks in the actions pane to OnAction.
using System;
using System.Collections.ObjectModel;
using System.Windows.Forms;

namespace Microsoft.ManagementConsole
{
    public abstract class ActionsPaneItem
    {
    }

    /// <summary>
    /// An entry of the actions pane.
    /// </summary>
    public class Action : ActionsPaneItem
    {
        public Action()
        {
        }

        public Action(string displayName, string description, int imageIndex)
        {
            DisplayName = displayName;
            Description = description;
            ImageIndex = imageIndex;
        }

        public Action(string displayName, string description, int imageIndex, object tag)
            : this(displayName, description, imageIndex)
        {
            Tag = tag;
        }

        public string DisplayName { get; set; }

        public string Description { get; set; }

        public int ImageIndex { get; set; }

        public object Tag { get; set; }
    }

    public class ActionSeparator : ActionsPaneItem
    {
    }

    public class ActionsPaneItemCollection : Collection<ActionsPaneItem>
    {
    }

    /// <summary>
    /// A view of the result pane, created by the console for the selected scope node.
    /// </summary>
    public abstract class View
    {
        private readonly ActionsPaneItemCollection m_ActionsPaneItems = new ActionsPaneItemCollection();
        private readonly ActionsPaneItemCollection m_ModeActionsPaneItems = new ActionsPaneItemCollection();

        public ActionsPaneItemCollection ActionsPaneItems
        {
            get { return m_ActionsPaneItems; }
        }

        public ActionsPaneItemCollection ModeActionsPaneItems
        {
            get { return m_ModeActionsPaneItems; }
        }

        public SnapIn SnapIn { get; internal set; }

        public ScopeNode ScopeNode { get; internal set; }

        protected virtual void OnInitialize(AsyncStatus status)
        {
        }

        protected virtual void OnShutdown(SyncStatus status)
        {
        }

        protected virtual void OnShow()
        {
        }

        protected virtual void OnHide()
        {
        }

        protected virtual void OnAction(Action action, AsyncStatus status)
        {
        }

        internal void Initialize()
        {
            OnInitialize(new AsyncStatus());
        }

        internal void Show()
        {
            OnShow();
        }

        internal void Hide()
        {
            OnHide();
        }

        internal void Shutdown()
        {
            OnShutdown(new SyncStatus());
        }

        internal void DoAction(Action action)
        {
            OnAction(action, new AsyncStatus());
        }
    }

    /// <summary>
    /// A view hosting a WinForms control.
    /// </summary>
    public class FormView : View
    {
        public Control Control { get; internal set; }
    }
}
