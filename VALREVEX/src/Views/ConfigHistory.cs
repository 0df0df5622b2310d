using System;
using System.Collections.Generic;
using System.Linq;
using System.Runtime.CompilerServices;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
	/// <summary>
	/// The log of the entity shown: its configuration history (ConfHist) and its activity log
	/// (ActivityLog), two WPF panels fed from IServer.HistoricalActivities.
	/// </summary>
	public class ConfigHistory : UserControl, IViewControl
	{
		private IServer m_H7System;
		private int m_Days = 7;
		private readonly TabControl m_Tabs = new TabControl();
		private readonly TabPage m_ConfigPage = new TabPage("Configuration History");
		private readonly TabPage m_ActivityPage = new TabPage("Activity Log");
		private object m_ConfHist;
		private object m_ActivityLog;

		public ConfigHistory()
		{
			Name = "ConfigHistory";
			m_Tabs.Dock = DockStyle.Fill;
			m_Tabs.TabPages.Add(m_ConfigPage);
			m_Tabs.TabPages.Add(m_ActivityPage);
			Controls.Add(m_Tabs);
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

		/// <summary>Days of history shown.</summary>
		public int Days
		{
			get { return m_Days; }
			set { m_Days = value; }
		}

		public string PanelError { get; private set; }

		/// <summary>
		/// The activities of the entity in the last Days days, newest first.
		/// </summary>
		public IList<IActivity> GetActivities()
		{
			if (m_H7System == null)
				return new List<IActivity>();
			ulong start, end;
			ViewScope.NodeRange(Entity, out start, out end);
			return m_H7System.HistoricalActivities(start, end, DateTime.UtcNow.AddDays(-m_Days), DateTime.UtcNow)
				.Where(a => ViewScope.IsUnitRecord(Entity, a.Unit))
				.OrderByDescending(a => a.StartedAt).ToList();
		}

		/// <summary>
		/// The configuration activities as the table ConfHist.RefreshView(Array, bool) reads:
		/// [field, record] with time, user, local flag, path, unit, name, data type, address, value
		/// and return code (0 success).
		/// </summary>
		public Array GetConfigurationHistory()
		{
			List<IActivity> configs = GetActivities().Where(a => a.Action == ActionType.Configuration).ToList();
			object[,] table = new object[10, configs.Count];
			for (int i = 0; i < configs.Count; i++)
			{
				IActivity a = configs[i];
				table[0, i] = DateTime.SpecifyKind(a.StartedAt, DateTimeKind.Utc);
				table[1, i] = a.UserID;
				table[2, i] = a.Local;
				table[3, i] = a.Address;
				table[4, i] = a.Unit;
				table[5, i] = a.Description;
				table[6, i] = "";
				table[7, i] = "";
				table[8, i] = a.Details;
				table[9, i] = a.Successful ? 0 : 1;
			}
			return table;
		}

		public void RefreshView()
		{
			if (m_H7System == null)
				return;
			Array configs = GetConfigurationHistory();
			IList<IActivity> activities = GetActivities();
			try
			{
				ShowInPanels(configs, activities);
			}
			catch (Exception ex)
			{
				PanelError = ex.Message;
				AlarmsView.ShowPanelError(m_ConfigPage, ex);
				AlarmsView.ShowPanelError(m_ActivityPage, ex);
			}
		}

		[MethodImpl(MethodImplOptions.NoInlining)]
		private void ShowInPanels(Array configs, IList<IActivity> activities)
		{
			ConfHistHost confHist = m_ConfHist as ConfHistHost;
			ActivityLogHost activityLog = m_ActivityLog as ActivityLogHost;
			if (confHist == null)
			{
				confHist = new ConfHistHost { Dock = DockStyle.Fill };
				activityLog = new ActivityLogHost { Dock = DockStyle.Fill };
				m_ConfHist = confHist;
				m_ActivityLog = activityLog;
				m_ConfigPage.Controls.Add(confHist);
				m_ActivityPage.Controls.Add(activityLog);
			}
			confHist.RefreshView(configs, false);
			activityLog.PopulateGridView(activities);
		}

		/// <summary>
		/// Prints the activity log (ActivityLog.Print).
		/// </summary>
		[MethodImpl(MethodImplOptions.NoInlining)]
		public void Print()
		{
			ActivityLogHost activityLog = m_ActivityLog as ActivityLogHost;
			if (activityLog != null && activityLog.CanPrint)
				activityLog.Print(Text);
		}

		public void Deactivate()
		{
		}
	}
}
