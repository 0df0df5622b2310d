using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// The units of the entity shown (all of the network's for none), one row each.
	/// </summary>
	public class InventoryView : UserControl, IViewControl
	{
		private IServer m_H7System;
		private readonly ListView m_List = new ListView();

		public InventoryView()
		{
			Name = "InventoryView";
			m_List.Name = "InventoryList";
			m_List.Dock = DockStyle.Fill;
			m_List.View = View.Details;
			m_List.FullRowSelect = true;
			foreach (string column in new[] { "Unit", "Alias", "Model", "Address", "Serial Number", "Hardware", "Firmware", "Software", "Description" })
				m_List.Columns.Add(column, 110);
			Controls.Add(m_List);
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

		public ListView List
		{
			get { return m_List; }
		}

		public void RefreshView()
		{
			m_List.BeginUpdate();
			m_List.Items.Clear();
			if (m_H7System != null)
			{
				foreach (IUnit unit in ViewScope.Units(m_H7System, Entity))
				{
					string address;
					try
					{
						address = unit.Address;
					}
					catch (Exception)
					{
						// The unit left the inventory (erased) since the inventory was read.
						continue;
					}
					m_List.Items.Add(new ListViewItem(new[] { unit.Name, unit.Alias, unit.ModelName, address, unit.SerialNumber,
						unit.HardwareVersion, unit.FirmwareVersion, unit.SoftwareVersion, unit.Description }) { Tag = unit });
				}
			}
			m_List.EndUpdate();
		}

		public void Deactivate()
		{
		}
	}
}
