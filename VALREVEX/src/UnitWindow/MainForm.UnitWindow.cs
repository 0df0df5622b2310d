using System;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// MainForm's unit window: the unit view (UnitDataContainer) in
	/// MainControl's CustomTab / CustomViewContainer, opened for the selected unit, the left or
	/// right unit of the selection, or the companion of the unit shown.
	/// </summary>
	public partial class MainForm
	{
		private UnitDataContainer m_UnitView;
		private ToolStripMenuItem OpenUnitWindowMenuItem;
		private ToolStripMenuItem OpenLeftUnitWindowMenuItem;
		private ToolStripMenuItem OpenRightUnitWindowMenuItem;
		private ToolStripMenuItem OpenCompanionWindowMenuItem;

		private void InitializeUnitWindow()
		{
			OpenUnitWindowMenuItem = Item(MainFormStrings.OpenUnitWindow, (s, e) => OpenUnitWindow());
			OpenLeftUnitWindowMenuItem = Item(MainFormStrings.OpenLeftUnitWindow, (s, e) => OpenLeftUnitWindow());
			OpenRightUnitWindowMenuItem = Item(MainFormStrings.OpenRightUnitWindow, (s, e) => OpenRightUnitWindow());
			OpenCompanionWindowMenuItem = Item(MainFormStrings.OpenCompanionWindow, (s, e) => OpenCompanionWindow());
			ToolStripItem[] items = { OpenUnitWindowMenuItem, OpenLeftUnitWindowMenuItem, OpenRightUnitWindowMenuItem, OpenCompanionWindowMenuItem, new ToolStripSeparator() };
			for (int i = 0; i < items.Length; i++)
				UnitMenu.DropDownItems.Insert(i, items[i]);
			UnitMenu.DropDownOpening += (s, e) =>
			{
				OpenUnitWindowMenuItem.Enabled = SelectedEntity is IUnit;
				OpenLeftUnitWindowMenuItem.Enabled = SideUnit(false) != null;
				OpenRightUnitWindowMenuItem.Enabled = SideUnit(true) != null;
				OpenCompanionWindowMenuItem.Enabled = m_UnitView != null && Companion(m_UnitView.Unit) != null;
			};
			// While the unit window is shown, selecting another unit (also --select-unit) shows that unit.
			NetworkTree.AfterSelect += (s, e) =>
			{
				if (SelectedEntity is IUnit && UnitWindowShown)
					OpenUnitWindow();
			};
		}

		/// <summary>The unit window's view, or null before the first unit window.</summary>
		public UnitDataContainer UnitView
		{
			get { return m_UnitView; }
		}

		private bool UnitWindowShown
		{
			get { return m_UnitView != null && m_MainControl.Tabs.SelectedTab != null && m_MainControl.Tabs.SelectedTab.Contains(m_UnitView); }
		}

		/// <summary>Opens the unit window of the selected unit.</summary>
		public bool OpenUnitWindow()
		{
			return ShowUnit(SelectedEntity as IUnit);
		}

		/// <summary>Opens the unit window of the left unit of the selection (a node's left optic unit).</summary>
		public bool OpenLeftUnitWindow()
		{
			return ShowUnit(SideUnit(false));
		}

		/// <summary>Opens the unit window of the right unit of the selection (a node's right optic unit).</summary>
		public bool OpenRightUnitWindow()
		{
			return ShowUnit(SideUnit(true));
		}

		/// <summary>Opens the unit window of the companion of the unit shown.</summary>
		public bool OpenCompanionWindow()
		{
			return m_UnitView != null && ShowUnit(Companion(m_UnitView.Unit));
		}

		/// <summary>
		/// The unit of one side of the selection: a node's optic unit of that side, or for a
		/// selected unit the unit of that side of its pair (itself or its companion).
		/// </summary>
		private IUnit SideUnit(bool right)
		{
			IPhysicalEntity entity = SelectedEntity;
			if (entity is INode)
				return right ? ((INode)entity).RightOpticUnit() : ((INode)entity).LeftOpticUnit();
			IUnit unit = entity as IUnit;
			byte side = (byte)(right ? UnitSideTypes.RightSide : UnitSideTypes.LeftSide);
			if (unit == null || unit.Side == side)
				return unit;
			IUnit companion = Companion(unit);
			return companion != null && companion.Side == side ? companion : null;
		}

		/// <summary>
		/// The companion of a unit: the unit of the same type on the other side of its node, or null.
		/// </summary>
		public static IUnit Companion(IUnit unit)
		{
			if (unit == null || unit.Side > (byte)UnitSideTypes.RightSide)
				return null;
			INode node = unit.Node();
			if (node == null)
				return null;
			return node.GetUnits().FirstOrDefault(u => u.PhysicalID != unit.PhysicalID && u.TypeID() == unit.TypeID() && u.Side == 1 - unit.Side);
		}

		private bool ShowUnit(IUnit unit)
		{
			if (unit == null)
				return false;
			if (m_UnitView == null || m_UnitView.IsDisposed)
			{
				m_UnitView = new UnitDataContainer { Dock = DockStyle.Fill };
				m_MainControl.CustomViewContainer.Controls.Add(m_UnitView);
			}
			m_UnitView.Entity = unit;
			m_UnitView.Companion = Companion(unit);
			m_UnitView.H7System = m_H7System;
			foreach (TabPage page in m_MainControl.Tabs.TabPages)
				if (page.Contains(m_UnitView))
					m_MainControl.Tabs.SelectedTab = page;
			return true;
		}
	}
}
