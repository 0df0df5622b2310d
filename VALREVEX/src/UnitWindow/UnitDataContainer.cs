using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;

namespace VALREVEX
{
	/// <summary>
	/// The unit view: the unit's screen in MainTabControl / ViewTabPage / UnitControlView /
	/// ControlPanel (the control path GUIDebugForm walks; the screen is ControlPanel's first
	/// control). The screen is the VB unit screen (020) named by the unit's CustomControl, handed
	/// the unit, its companion and the server; a unit whose screen is not in the build is shown
	/// as the list of its configuration values. The tool bar offers what the screen's contract
	/// (IUnitCustomControl) allows: configure, undo, cancel, copy, paste, print and save UCF.
	/// </summary>
	public class UnitDataContainer : UserControl, IViewControl
	{
		private IServer m_H7System;
		private IPhysicalEntity m_Entity;
		private IUnit m_Companion;
		private IUnitCustomControl m_Screen;
		private readonly TabControl m_MainTabControl = new TabControl();
		private readonly TabPage m_ViewTabPage = new TabPage();
		private readonly Panel m_UnitControlView = new Panel();
		private readonly Panel m_ControlPanel = new Panel();
		private readonly ListView m_ValuesList = new ListView();
		private readonly ToolStrip m_Tools = new ToolStrip();
		private readonly ToolStripButton m_ConfigureButton = new ToolStripButton(MainFormStrings.Configuration);
		private readonly ToolStripButton m_UndoButton = new ToolStripButton("Undo");
		private readonly ToolStripButton m_CancelButton = new ToolStripButton("Cancel");
		private readonly ToolStripButton m_CopyButton = new ToolStripButton(MainFormStrings.Copy);
		private readonly ToolStripButton m_PasteButton = new ToolStripButton("Paste");
		private readonly ToolStripButton m_PrintButton = new ToolStripButton("Print");
		private readonly ToolStripButton m_SaveUCFButton = new ToolStripButton(MainFormStrings.SaveUnitDataToFile);

		/// <summary>What Copy took from a unit screen: the unit's type, option and data (one clipboard for all unit windows).</summary>
		private static Tuple<byte, byte, IList<InventoryItem>> s_Copied;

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
			m_ControlPanel.AutoScroll = true;
			m_ValuesList.Name = "ValuesList";
			m_ValuesList.Dock = DockStyle.Fill;
			m_ValuesList.View = View.Details;
			m_ValuesList.FullRowSelect = true;
			foreach (string column in new[] { "Group", "Datapoint", "Item", "Value" })
				m_ValuesList.Columns.Add(column, 140);
			m_ControlPanel.Controls.Add(m_ValuesList);
			m_UnitControlView.Controls.Add(m_ControlPanel);
			m_ViewTabPage.Controls.Add(m_UnitControlView);
			m_MainTabControl.TabPages.Add(m_ViewTabPage);

			m_Tools.Name = "UnitTools";
			m_Tools.Dock = DockStyle.Top;
			m_Tools.Items.AddRange(new ToolStripItem[] { m_ConfigureButton, m_UndoButton, m_CancelButton, m_CopyButton, m_PasteButton, m_PrintButton, m_SaveUCFButton });
			m_ConfigureButton.Click += (s, e) => Configure(false);
			m_UndoButton.Click += (s, e) => Undo();
			m_CancelButton.Click += (s, e) => CancelEdits();
			m_CopyButton.Click += (s, e) => Copy();
			m_PasteButton.Click += (s, e) => Paste();
			m_PrintButton.Click += (s, e) => Print();
			m_SaveUCFButton.Click += SaveUCFButton_Click;
			Controls.Add(m_MainTabControl);
			Controls.Add(m_Tools);
			UpdateTools();
		}

		/// <summary>The unit shown (an entity that is not a unit shows nothing).</summary>
		public IPhysicalEntity Entity
		{
			get { return m_Entity; }
			set { m_Entity = value; }
		}

		public IUnit Unit
		{
			get { return Entity as IUnit; }
		}

		/// <summary>The unit on the other side of the unit's element (configure both sides); set before H7System.</summary>
		public IUnit Companion
		{
			get { return m_Companion; }
			set { m_Companion = value; }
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

		/// <summary>The list of the unit's configuration values (units whose screen is not in the build).</summary>
		public ListView ControlPanel
		{
			get { return m_ValuesList; }
		}

		/// <summary>The unit screen shown, or null.</summary>
		public IUnitCustomControl Screen
		{
			get { return m_Screen; }
		}

		/// <summary>
		/// The VB unit screen (UnitBaseControl) named by the unit's CustomControl, or null when no
		/// screen of that name is in the build.
		/// </summary>
		public static Type ScreenType(IUnit unit)
		{
			if (unit == null || string.IsNullOrEmpty(unit.CustomControl))
				return null;
			return typeof(global::VALREVEX.VALREVEX.UnitBaseControl).Assembly.GetTypes().FirstOrDefault(t =>
				!t.IsAbstract && typeof(IUnitCustomControl).IsAssignableFrom(t) &&
				string.Equals(t.Name, unit.CustomControl, StringComparison.OrdinalIgnoreCase));
		}

		public void RefreshView()
		{
			m_ValuesList.Items.Clear();
			IUnit unit = Unit;
			m_ViewTabPage.Text = unit == null ? "" : unit.DisplayName();
			Type screenType = ScreenType(unit);
			if (m_Screen != null && (screenType == null || m_Screen.GetType() != screenType))
				CloseScreen();
			if (unit == null || m_H7System == null)
			{
				UpdateTools();
				return;
			}
			if (screenType != null)
			{
				if (m_Screen == null)
				{
					m_Screen = (IUnitCustomControl)Activator.CreateInstance(screenType);
					Control screen = (Control)m_Screen;
					screen.Dock = DockStyle.Fill;
					m_Screen.OnValueChanged += UpdateTools;
					m_Screen.OnError += Screen_OnError;
					m_ValuesList.Visible = false;
					m_ControlPanel.Controls.Add(screen);
					screen.BringToFront();
					m_ControlPanel.Controls.SetChildIndex(screen, 0);
				}
				m_Screen.H7System = m_H7System;
				m_Screen.Unit = unit;
				// Setting the unit resets the screen, companion included.
				m_Screen.UnitCompanion = m_Companion;
				m_Screen.Awake();
			}
			else
			{
				m_ValuesList.Visible = true;
				foreach (InventoryItem item in ConfigurationItems(unit))
					m_ValuesList.Items.Add(new ListViewItem(new[] { item.GroupName, item.DatapointName, item.ArrayIndex.ToString(), item.Value }));
			}
			UpdateTools();
		}

		private void CloseScreen()
		{
			IUnitCustomControl screen = m_Screen;
			m_Screen = null;
			screen.OnValueChanged -= UpdateTools;
			screen.OnError -= Screen_OnError;
			screen.Sleep();
			m_ControlPanel.Controls.Remove((Control)screen);
			((Control)screen).Dispose();
			m_ValuesList.Visible = true;
		}

		/// <summary>The last error a screen reported (shown in the tool bar's tool tip).</summary>
		public Exception LastError { get; private set; }

		private void Screen_OnError(Exception ex, string Comment)
		{
			LastError = ex;
			m_Tools.Text = Comment + ": " + (ex == null ? "" : ex.Message);
		}

		private void UpdateTools()
		{
			IUnitCustomControl screen = m_Screen;
			m_ConfigureButton.Enabled = screen != null && screen.CanConfigure;
			m_UndoButton.Enabled = screen != null && screen.CanUndo;
			m_CancelButton.Enabled = screen != null && screen.CanConfigure;
			m_CopyButton.Enabled = screen != null;
			m_PasteButton.Enabled = screen != null && s_Copied != null && screen.CanPaste(s_Copied.Item1, s_Copied.Item2);
			m_PrintButton.Enabled = screen != null;
			m_SaveUCFButton.Enabled = Unit != null;
		}

		/// <summary>
		/// Writes the screen's edits to the service (both sides: the companion too, where the
		/// screen allows it) in a configuration session, and reports the result to the screen.
		/// NoChange: nothing was edited; Cancelled: no session.
		/// </summary>
		public ConfigureResult Configure(bool BothSides)
		{
			IUnitCustomControl screen = m_Screen;
			if (screen == null || m_H7System == null)
				return ConfigureResult.NoChange;
			Array indices = null, values = null;
			screen.Configure(BothSides, ref indices, ref values);
			if (indices == null || values == null)
			{
				// The screen may have rolled back edits it refused: the tools show what it reports now.
				UpdateTools();
				return ConfigureResult.NoChange;
			}
			ConfigureResult result = Write(indices, values, screen.UpdatePhysLocation);
			screen.ConfigureDone(result);
			// A confirmed Rack/Shelf/Slot change reloads the view, as its prompt says (no Undo then).
			if (result == ConfigureResult.Success && screen.UpdatePhysLocation)
				RefreshView();
			UpdateTools();
			return result;
		}

		/// <summary>Writes back the values the screen's last configure replaced.</summary>
		public ConfigureResult Undo()
		{
			IUnitCustomControl screen = m_Screen;
			if (screen == null || m_H7System == null || !screen.CanUndo)
				return ConfigureResult.NoChange;
			Array indices = null, values = null;
			screen.Undo(ref indices, ref values);
			ConfigureResult result = indices == null || values == null ? ConfigureResult.NoChange : Write(indices, values, false);
			UpdateTools();
			return result;
		}

		/// <summary>Drops the screen's edits.</summary>
		public void CancelEdits()
		{
			if (m_Screen != null)
				m_Screen.Cancel();
			UpdateTools();
		}

		/// <summary>
		/// Rows of a configure request (unit, zero-based group, datapoint, item) with their values,
		/// written one by one in the current configuration session (or the login dialog's);
		/// updatePhysLoc: they change the unit's Rack/Shelf/Slot.
		/// </summary>
		private ConfigureResult Write(Array indices, Array values, bool updatePhysLoc)
		{
			int sessionID = SessionDlg.GetSessionID(m_H7System, SessionType.H7);
			if (sessionID == 0)
				return ConfigureResult.Cancelled;
			try
			{
				for (int i = 0; i < values.Length; i++)
					m_H7System.SetDatapointValue(Convert.ToUInt64(indices.GetValue(i, 0)), Convert.ToUInt32(indices.GetValue(i, 1)),
						Convert.ToUInt32(indices.GetValue(i, 2)), Convert.ToUInt32(indices.GetValue(i, 3)), sessionID, Convert.ToString(values.GetValue(i)));
				m_H7System.ConfigureDone(updatePhysLoc);
				return ConfigureResult.Success;
			}
			catch (Exception ex)
			{
				Screen_OnError(ex, Name + ".Configure");
				return ConfigureResult.Failed;
			}
		}

		/// <summary>Copies the screen's configuration (for Paste into a unit of the same kind).</summary>
		public void Copy()
		{
			IUnit unit = Unit;
			if (m_Screen == null || unit == null)
				return;
			IList<InventoryItem> data = null;
			m_Screen.Copy(ref data);
			if (data != null)
				s_Copied = Tuple.Create(unit.TypeID(), (byte)unit.Option(), data);
			UpdateTools();
		}

		/// <summary>Pastes the copied configuration into the screen (as edits, for Configure).</summary>
		public void Paste()
		{
			var copied = s_Copied;
			if (m_Screen == null || copied == null || !m_Screen.CanPaste(copied.Item1, copied.Item2))
				return;
			m_Screen.Paste(copied.Item1, copied.Item2, copied.Item3);
			UpdateTools();
		}

		public void Print()
		{
			if (m_Screen != null)
				m_Screen.Print();
		}

		private void SaveUCFButton_Click(object sender, EventArgs e)
		{
			using (FolderBrowserDialog dialog = new FolderBrowserDialog())
			{
				if (dialog.ShowDialog(this) == DialogResult.OK)
					SaveUCF(dialog.SelectedPath, Unit, true);
			}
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
				writer.WriteLine(unit.Option());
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

		/// <summary>The screen stops refreshing while the view is hidden (Activate wakes it).</summary>
		public void Deactivate()
		{
			if (m_Screen != null)
				m_Screen.Sleep();
		}

		/// <summary>The view is shown again: the screen refreshes again, its edits kept.</summary>
		public void Activate()
		{
			if (m_Screen != null)
				m_Screen.Awake();
		}
	}
}
