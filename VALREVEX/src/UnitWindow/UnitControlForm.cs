using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// The unit window: the unit view (UnitDataContainer) of the left or right unit of a tree
	/// element. The snap-in's nodes set the element and the side, then Activate() shows it.
	/// </summary>
	public class UnitControlForm : Form
	{
		private readonly IServer m_H7System;
		private readonly UnitDataContainer m_UnitView = new UnitDataContainer();
		private global::VALREVEX.Service.Structs.TreeNode m_TreeNode;

		public UnitControlForm(IServer server)
		{
			m_H7System = server;
			Name = "UnitControlForm";
			Width = 640;
			Height = 480;
			m_UnitView.Dock = DockStyle.Fill;
			Controls.Add(m_UnitView);
		}

		public UnitDataContainer UnitView
		{
			get { return m_UnitView; }
		}

		/// <summary>True shows the right unit of the element, false the left one.</summary>
		public bool SelectedRightSide { get; set; }

		/// <summary>The tree element whose unit is shown.</summary>
		public global::VALREVEX.Service.Structs.TreeNode TreeNode
		{
			get { return m_TreeNode; }
			set { m_TreeNode = value; }
		}

		/// <summary>The tree-node ID of the unit shown (IUnit.FirstTreeNodeID).</summary>
		public ulong TreeNodeID { get; set; }

		/// <summary>The unit of the selected side.</summary>
		public IUnit Unit
		{
			get
			{
				if (m_TreeNode == null)
					return null;
				return (SelectedRightSide ? m_TreeNode.Right : m_TreeNode.Left) as IUnit;
			}
		}

		/// <summary>
		/// Shows the unit of the selected side and brings the window to the front.
		/// </summary>
		public new void Activate()
		{
			IUnit unit = Unit;
			if (unit != null)
			{
				TreeNodeID = unit.FirstTreeNodeID;
				Text = unit.DisplayName() + " - " + unit.ModelName;
			}
			m_UnitView.Entity = unit;
			m_UnitView.Companion = m_TreeNode == null ? null : (SelectedRightSide ? m_TreeNode.Left : m_TreeNode.Right) as IUnit;
			m_UnitView.H7System = m_H7System;
			if (!Visible)
				Show();
			base.Activate();
		}
	}
}
