using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX
{
	/// <summary>
	/// The alarms of the entity shown: the current (active) alarms, the new ones (set since the
	/// view was last deactivated) or the alarm history, in the AlarmsGrid WPF panel.
	/// </summary>
	public class AlarmsView : UserControl, IViewControl
	{
		public enum AlarmsMode
		{
			Current,
			New,
			History,
		}

		private IServer m_H7System;
		private AlarmsMode m_Mode = AlarmsMode.Current;
		private DateTime m_NewSince = DateTime.MinValue;
		private int m_HistoryDays = 7;
		private readonly ToolStrip m_ToolStrip = new ToolStrip();
		private readonly Panel m_GridPanel = new Panel();
		private object m_Grid;

		public AlarmsView()
		{
			Name = "AlarmsView";
			m_GridPanel.Dock = DockStyle.Fill;
			m_ToolStrip.Items.Add(new ToolStripButton("Current Alarms", null, (s, e) => Mode = AlarmsMode.Current));
			m_ToolStrip.Items.Add(new ToolStripButton("New Alarms", null, (s, e) => Mode = AlarmsMode.New));
			m_ToolStrip.Items.Add(new ToolStripButton("Alarm History", null, (s, e) => Mode = AlarmsMode.History));
			m_ToolStrip.Items.Add(new ToolStripButton("Refresh", null, (s, e) => RefreshView()));
			Controls.Add(m_GridPanel);
			Controls.Add(m_ToolStrip);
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

		public AlarmsMode Mode
		{
			get { return m_Mode; }
			set
			{
				m_Mode = value;
				RefreshView();
			}
		}

		/// <summary>Days of alarm history shown.</summary>
		public int HistoryDays
		{
			get { return m_HistoryDays; }
			set { m_HistoryDays = value; }
		}

		/// <summary>Text shown when the panel cannot be shown (WPF is not available).</summary>
		public string PanelError { get; private set; }

		/// <summary>
		/// The alarms of the entity in the current mode, as the view hands them to the grid.
		/// </summary>
		public IList<IAlarm> GetAlarms()
		{
			if (m_H7System == null)
				return new List<IAlarm>();
			ulong start, end;
			ViewScope.NodeRange(Entity, out start, out end);
			IEnumerable<IAlarm> alarms;
			if (m_Mode == AlarmsMode.History)
				alarms = m_H7System.HistoricalAlarms(start, end, DateTime.UtcNow.AddDays(-m_HistoryDays), DateTime.UtcNow, false);
			else
				alarms = m_H7System.GetActiveAlarms(start, end);
			alarms = alarms.Where(a => ViewScope.IsUnitRecord(Entity, a.UnitPhysicalName));
			if (m_Mode == AlarmsMode.New)
				alarms = alarms.Where(a => a.IsSet && a.SetAt > m_NewSince);
			return alarms.ToList();
		}

		public void RefreshView()
		{
			if (m_H7System == null)
				return;
			IList<IAlarm> alarms = GetAlarms();
			try
			{
				ShowInGrid(alarms);
			}
			catch (Exception ex)
			{
				PanelError = ex.Message;
				ShowPanelError(m_GridPanel, ex);
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		private void ShowInGrid(IList<IAlarm> alarms)
		{
			AlarmsGridHost grid = m_Grid as AlarmsGridHost;
			if (grid == null)
			{
				grid = new AlarmsGridHost { Dock = DockStyle.Fill };
				m_Grid = grid;
				m_GridPanel.Controls.Add(grid);
			}
			bool history = m_Mode == AlarmsMode.History;
			grid.PopulateGridView(alarms, history, history, true, true, false, !history);
		}

		/// <summary>
		/// Prints the grid (AlarmsGrid.Print).
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public void Print()
		{
			AlarmsGridHost grid = m_Grid as AlarmsGridHost;
			if (grid != null && grid.CanPrint)
				grid.Print(Text);
		}

		/// <summary>
		/// The alarms shown from now on as new are those set after this call.
		/// </summary>
		public void Deactivate()
		{
			m_NewSince = DateTime.UtcNow;
		}

		internal static void ShowPanelError(Control panel, Exception ex)
		{
			panel.Controls.Clear();
			panel.Controls.Add(new Label { Dock = DockStyle.Fill, Text = "This panel cannot be shown here: " + ex.Message });
		}
	}
}
