using System;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// The node view: the node's name and state, its units (side, state, address) and its ties.
	/// </summary>
	public class NodeControl : UserControl, IViewControl
	{
		private IServer m_H7System;
		private readonly Label m_Header = new Label();
		private readonly ListView m_Units = new ListView();
		private readonly Button m_Ties = new Button();

		public NodeControl()
		{
			Name = "NodeControl";
			m_Header.Dock = DockStyle.Top;
			m_Header.Height = 24;
			m_Units.Name = "UnitList";
			m_Units.Dock = DockStyle.Fill;
			m_Units.View = View.Details;
			m_Units.FullRowSelect = true;
			foreach (string column in new[] { "Unit", "Side", "Model", "Address", "State" })
				m_Units.Columns.Add(column, 120);
			m_Ties.Dock = DockStyle.Bottom;
			m_Ties.Text = MainFormStrings.ShowTiesInfo;
			m_Ties.Click += (s, e) => ShowTiesInfo();
			Controls.Add(m_Units);
			Controls.Add(m_Header);
			Controls.Add(m_Ties);
		}

		public IPhysicalEntity Entity { get; set; }

		public IServer H7System
		{
			get { return m_H7System; }
			set
			{
				m_H7System = value;
				RefreshView();
			}
		}

		/// <summary>The node shown: the entity, or the node of a unit.</summary>
		public INode Node
		{
			get
			{
				IUnit unit = Entity as IUnit;
				return unit != null ? unit.Node() : Entity as INode;
			}
		}

		public string Header
		{
			get { return m_Header.Text; }
		}

		public ListView Units
		{
			get { return m_Units; }
		}

		public void RefreshView()
		{
			m_Units.Items.Clear();
			INode node = Node;
			if (node == null)
			{
				m_Header.Text = "";
				return;
			}
			m_Header.Text = string.Format("{0} - {1}", node.DisplayName(), node.OperationalAlarmStatus());
			foreach (IUnit unit in node.GetUnits())
			{
				m_Units.Items.Add(new ListViewItem(new[] { unit.DisplayName(), ((UnitSideTypes)unit.Side).ToString(), unit.ModelName,
					unit.Address, unit.OperationalAlarmStatus().ToString() }) { Tag = unit });
			}
		}

		/// <summary>
		/// Shows the node's ties (the map's CBW-Tie Table).
		/// </summary>
		public void ShowTiesInfo()
		{
			using (SystemMap map = new SystemMap())
			{
				map.Entity = Node;
				map.H7System = m_H7System;
				map.ShowTiesInfo(Node);
			}
		}

		public void Deactivate()
		{
		}
	}
}
