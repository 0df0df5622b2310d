/*
 * Gives a Windows Forms tree node the scope-node members the other nodes use: DisplayName reads
 * and writes Text, Children returns Nodes, and ViewDescriptions returns the one collection created
 * in the constructor.
 */
using System.Windows.Forms;
using Microsoft.ManagementConsole;

namespace Microsoft.ManagementConsole.VistaNET
{
	public class ScopeNode : System.Windows.Forms.TreeNode {
		ViewDescriptionCollection m_ViewDescriptions;

		public ScopeNode(bool hideExpandIcon)
		{
			// Created here so ViewDescriptions is never null and its setter has nothing to
			// replace.
			m_ViewDescriptions = new ViewDescriptionCollection();
		}

		public string DisplayName {
			get {return Text;}
			set {Text = value;}
		}

		public TreeNodeCollection Children {
			get {return Nodes;}
		}

		public StandardVerbs EnabledStandardVerbs {
			get {return 0;}
			set {}
		}

		public ViewDescriptionCollection ViewDescriptions {
			get {return m_ViewDescriptions;}
			set {}
		}

		protected virtual void OnRename(string newText, SyncStatus status) {}

		protected virtual void OnRefresh(AsyncStatus status) {}

		public virtual string WindowCaption(bool side) { return ""; }

	}
}
