// Stand-in for the management console's scope node and view descriptions (see SnapIn.cs). In this
// stand-in a scope node is a WinForms tree node, so the host shows the scope tree in a TreeView.
using System;
using System.Collections.ObjectModel;
using System.Windows.Forms;

namespace Microsoft.ManagementConsole
{
    /// <summary>
    /// A node of the console's scope tree with the views it offers in the result pane.
    /// </summary>
    public class ScopeNode : TreeNode
    {
        private readonly ViewDescriptionCollection m_ViewDescriptions = new ViewDescriptionCollection();

        public ScopeNode()
        {
        }

        public ScopeNode(bool hideExpandIcon)
        {
        }

        public string DisplayName
        {
            get { return Text; }
            set { Text = value; }
        }

        public TreeNodeCollection Children
        {
            get { return Nodes; }
        }

        public StandardVerbs EnabledStandardVerbs { get; set; }

        public ViewDescriptionCollection ViewDescriptions
        {
            get { return m_ViewDescriptions; }
        }
    }

    /// <summary>
    /// Describes one view of a scope node: its name and the View class the console creates.
    /// </summary>
    public abstract class ViewDescription
    {
        public string DisplayName { get; set; }

        public Type ViewType { get; set; }
    }

    /// <summary>
    /// A view hosting a WinForms control of ControlType (none when null).
    /// </summary>
    public class FormViewDescription : ViewDescription
    {
        public FormViewDescription()
        {
        }

        public FormViewDescription(Type controlType)
        {
            ControlType = controlType;
        }

        public Type ControlType { get; set; }
    }

    /// <summary>
    /// The views of a scope node; DefaultIndex is the one shown when the node is selected.
    /// </summary>
    public class ViewDescriptionCollection : Collection<ViewDescription>
    {
        public int DefaultIndex { get; set; }
    }
}
