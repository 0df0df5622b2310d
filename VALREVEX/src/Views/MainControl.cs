using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX
{
	/// <summary>
	/// The main area of MainForm: the views of the selected entity as tabs of VALREVEXTabControl
	/// (map, alarms, inventory, log, node), and CustomTab, whose CustomViewContainer holds the unit
	/// window's container.
	/// </summary>
	public class MainControl : UserControl, IViewControl
	{
		private IServer m_H7System;
		private IPhysicalEntity m_Entity;
		private readonly TabControl m_Tabs = new TabControl();
		private readonly SystemMap m_Map = new SystemMap();
		private readonly AlarmsView m_Alarms = new AlarmsView();
		private readonly InventoryView m_Inventory = new InventoryView();
		private readonly ConfigHistory m_Log = new ConfigHistory();
		private readonly NodeControl m_Node = new NodeControl();
		private readonly TabPage m_CustomTab = new TabPage();
		private readonly Panel m_CustomViewContainer = new Panel();

		public MainControl()
		{
			Name = "MainControl";
			m_Tabs.Name = "VALREVEXTabControl";
			m_Tabs.Dock = DockStyle.Fill;
			AddTab(MainFormStrings.Network, m_Map);
			AddTab(MainFormStrings.Alarms, m_Alarms);
			AddTab(MainFormStrings.Inventory, m_Inventory);
			AddTab(MainFormStrings.ConfigHistory, m_Log);
			AddTab(MainFormStrings.Node, m_Node);
			m_CustomTab.Name = "CustomTab";
			m_CustomTab.Text = MainFormStrings.Unit;
			m_CustomViewContainer.Name = "CustomViewContainer";
			m_CustomViewContainer.Dock = DockStyle.Fill;
			m_CustomTab.Controls.Add(m_CustomViewContainer);
			m_Tabs.TabPages.Add(m_CustomTab);
			m_Tabs.SelectedIndexChanged += (s, e) => ShowSelectedView();
			m_Map.UnitWindowRequested += OpenUnitWindow;
			Controls.Add(m_Tabs);
		}

		/// <summary>The unit window the map's "Open Unit Window" opens (made on first use).</summary>
		public UnitControlForm UnitWindow { get; private set; }

		/// <summary>
		/// Opens the unit window of a unit.
		/// </summary>
		public void OpenUnitWindow(IUnit unit)
		{
			if (unit == null || m_H7System == null)
				return;
			if (UnitWindow == null || UnitWindow.IsDisposed)
				UnitWindow = new UnitControlForm(m_H7System);
			UnitWindow.SelectedRightSide = false;
			UnitWindow.TreeNode = new global::VALREVEX.Service.Structs.TreeNode { Left = unit };
			UnitWindow.Activate();
		}

		private void AddTab(string text, Control view)
		{
			view.Dock = DockStyle.Fill;
			TabPage page = new TabPage(text);
			page.Controls.Add(view);
			m_Tabs.TabPages.Add(page);
		}

		public TabControl Tabs
		{
			get { return m_Tabs; }
		}

		public SystemMap Map { get { return m_Map; } }
		public AlarmsView Alarms { get { return m_Alarms; } }
		public InventoryView Inventory { get { return m_Inventory; } }
		public ConfigHistory Log { get { return m_Log; } }
		public NodeControl NodeView { get { return m_Node; } }

		/// <summary>The panel the unit window's container is put in.</summary>
		public Panel CustomViewContainer
		{
			get { return m_CustomViewContainer; }
		}

		/// <summary>The entity selected in MainForm's tree; the selected view shows it.</summary>
		public IPhysicalEntity Entity
		{
			get { return m_Entity; }
			set
			{
				m_Entity = value;
				ShowSelectedView();
			}
		}

		public IServer H7System
		{
			get { return m_H7System; }
			set
			{
				m_H7System = value;
				ShowSelectedView();
			}
		}

		/// <summary>
		/// The view of the selected tab, loaded for the entity; the others are deactivated.
		/// </summary>
		public IViewControl SelectedView
		{
			get
			{
				TabPage page = m_Tabs.SelectedTab;
				return page == null || page.Controls.Count == 0 ? null : page.Controls[0] as IViewControl;
			}
		}

		private void ShowSelectedView()
		{
			if (m_H7System == null)
				return;
			foreach (TabPage page in m_Tabs.TabPages)
			{
				IViewControl view = ViewOf(page);
				if (view != null && page != m_Tabs.SelectedTab)
					view.Deactivate();
			}
			IViewControl selected = SelectedView;
			if (selected != null)
			{
				selected.Entity = m_Entity;
				selected.H7System = m_H7System;
			}
			// The unit window keeps the unit it shows: back on its tab, it only wakes.
			else if (m_Tabs.SelectedTab == m_CustomTab && ViewOf(m_CustomTab) is UnitDataContainer unitView)
				unitView.Activate();
		}

		/// <summary>A tab's view: its first control, on CustomTab the unit window's container.</summary>
		private IViewControl ViewOf(TabPage page)
		{
			Control parent = page == m_CustomTab ? m_CustomViewContainer : (Control)page;
			return parent.Controls.Count > 0 ? parent.Controls[0] as IViewControl : null;
		}

		/// <summary>Selects the tab of a view.</summary>
		public void ShowView(Control view)
		{
			foreach (TabPage page in m_Tabs.TabPages)
			{
				if (page.Controls.Contains(view))
					m_Tabs.SelectedTab = page;
			}
			ShowSelectedView();
		}

		public void Deactivate()
		{
			foreach (TabPage page in m_Tabs.TabPages)
			{
				IViewControl view = ViewOf(page);
				if (view != null)
					view.Deactivate();
			}
		}
	}
}
