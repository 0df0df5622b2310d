using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// The unit view: the unit's screen in MainTabControl / ViewTabPage / UnitControlView (the
	/// control path GUIDebugForm walks). Until the unit screens are hosted (issue "Unit screens
	/// host"), the screen is a list of the unit's configuration values. SaveUCF writes a unit's
	/// configuration file.
	/// </summary>
	public class UnitDataContainer : UserControl, IViewControl
	{
		private IServer m_H7System;
		private readonly TabControl m_MainTabControl = new TabControl();
		private readonly TabPage m_ViewTabPage = new TabPage();
		private readonly Panel m_UnitControlView = new Panel();
		private readonly ListView m_ControlPanel = new ListView();

		public UnitDataContainer()
		{
			Name = "UnitDataContainer";
			m_MainTabControl.Name = "MainTabControl";
			m_MainTabControl.Dock = DockStyle.Fill;
			m_ViewTabPage.Name = "ViewTabPage";
			m_UnitControlView.Name = "UnitControlView";
			m_UnitControlView.Dock = DockStyle.Fill;
			m_ControlPanel.Name = "ControlPanel";
			m_ControlPanel.Dock = DockStyle.Fill;
			m_ControlPanel.View = View.Details;
			m_ControlPanel.FullRowSelect = true;
			foreach (string column in new[] { "Group", "Datapoint", "Item", "Value" })
				m_ControlPanel.Columns.Add(column, 140);
			m_UnitControlView.Controls.Add(m_ControlPanel);
			m_ViewTabPage.Controls.Add(m_UnitControlView);
			m_MainTabControl.TabPages.Add(m_ViewTabPage);
			Controls.Add(m_MainTabControl);
		}

		/// <summary>The unit shown.</summary>
		public IPhysicalEntity Entity { get; set; }

		public IUnit Unit
		{
			get { return Entity as IUnit; }
		}

		public IServer H7System
		{
			get { return m_H7System; }
			set
			{
				m_H7System = value;
				RefreshView();
			}
		}

		public ListView ControlPanel
		{
			get { return m_ControlPanel; }
		}

		public void RefreshView()
		{
			m_ControlPanel.Items.Clear();
			IUnit unit = Unit;
			m_ViewTabPage.Text = unit == null ? "" : unit.DisplayName();
			if (unit == null)
				return;
			foreach (InventoryItem item in ConfigurationItems(unit))
				m_ControlPanel.Items.Add(new ListViewItem(new[] { item.GroupName, item.DatapointName, item.ArrayIndex.ToString(), item.Value }));
		}

		/// <summary>
		/// The unit's configuration values: the datapoints of its NMS groups (all groups of a local
		/// unit), each item.
		/// </summary>
		public static IList<InventoryItem> ConfigurationItems(IUnit unit)
		{
			return unit.Groups()
				.Select((group, groupIndex) => new { group, groupIndex })
				.Where(g => unit.IsLocal() || g.group.NMS)
				.SelectMany(g => g.group.Datapoints.Select((dp, dpIndex) => new { g.group, g.groupIndex, dp, dpIndex }))
				.SelectMany(d => Enumerable.Range(0, d.dp.NumberOfItems), (d, i) => new InventoryItem
				{
					GroupIndex = d.groupIndex,
					GroupName = d.group.Name,
					DatapointIndex = d.dpIndex,
					DatapointName = d.dp.Name,
					ArrayIndex = i,
					Value = d.dp.Value(i),
				}).ToList();
		}

		/// <summary>
		/// Writes the unit configuration file (UCF, "VUX 2" layout) of a unit into a folder, named
		/// after its alias, model and path elements; nothing for an entity that is not a unit.
		/// Returns the file written, or null.
		/// </summary>
		public string SaveUCF(string path, IPhysicalEntity entity, bool createFolder)
		{
			IUnit unit = entity as IUnit;
			if (unit == null)
				return null;
			unit.CreateAllData();
			IList<InventoryItem> data = ConfigurationItems(unit);

			string name = unit.ModelName;
			if (!string.IsNullOrWhiteSpace(unit.Alias))
				name = unit.Alias + " [" + name + "]";
			string elements = unit.GetShortPathElements();
			if (!string.IsNullOrWhiteSpace(elements))
				name = name + " [" + elements + "]";
			name = Regex.Replace(name, @"[\\/]", "-");
			name = Regex.Replace(name, @"[:]", ", ");
			name = Regex.Replace(name, @"[^\w@\-\ \[ \]\,]", "_");

			if (createFolder)
				Directory.CreateDirectory(path);
			string fileName = Path.Combine(path, name + ".vux");
			using (TextWriter writer = File.CreateText(fileName))
			{
				writer.WriteLine("VUX 2 - VistaNET Unit Data Exchange File, version 2");
				writer.WriteLine(unit.ModelName);
				writer.WriteLine((int)unit.TypeID());
				writer.WriteLine((int)unit.Option());
				writer.WriteLine(unit.Address);
				writer.WriteLine(data.Count);
				writer.WriteLine("=".PadRight(16, '='));
				foreach (InventoryItem item in data)
				{
					writer.WriteLine(item.GroupIndex);
					writer.WriteLine(item.DatapointIndex);
					writer.WriteLine(item.ArrayIndex);
					writer.WriteLine(item.GroupName);
					writer.WriteLine(item.DatapointName);
					writer.WriteLine(item.Value);
					writer.WriteLine("===");
				}
			}
			return fileName;
		}

		public void Deactivate()
		{
		}
	}
}
