using System;
using System.Collections.Generic;
using VALREVEX.Service.Data;
using Forms = System.Windows.Forms;
using System.Windows.Forms.Integration;

namespace VALREVEX
{
    /// <summary>
    /// The WPF panels of this library as WinForms controls (an ElementHost each), for the client's
    /// views, which are WinForms controls and do not reference WPF.
    /// </summary>
    public class AlarmsGridHost : Forms.UserControl
    {
        private readonly AlarmsGrid m_Grid = new AlarmsGrid();

        public AlarmsGridHost()
        {
            Controls.Add(new ElementHost { Dock = Forms.DockStyle.Fill, Child = m_Grid });
        }

        public void PopulateGridView(IEnumerable<IAlarm> Alarms, bool ShowTimeline, bool ShowClearTime, bool ShowSets, bool ShowDuration, bool ClearOnly, bool SetOnly)
        {
            m_Grid.PopulateGridView(Alarms, ShowTimeline, ShowClearTime, ShowSets, ShowDuration, ClearOnly, SetOnly);
        }

        public bool CanPrint { get { return m_Grid.CanPrint; } }

        public void Print(string Header)
        {
            m_Grid.Print(Header);
        }
    }

    public class ActivityLogHost : Forms.UserControl
    {
        private readonly ActivityLog m_Log = new ActivityLog();

        public ActivityLogHost()
        {
            Controls.Add(new ElementHost { Dock = Forms.DockStyle.Fill, Child = m_Log });
        }

        public void PopulateGridView(IEnumerable<IActivity> Activities)
        {
            m_Log.PopulateGridView(Activities);
        }

        public bool CanPrint { get { return m_Log.CanPrint; } }

        public void Print(string Header)
        {
            m_Log.Print(Header);
        }
    }

    public class ConfHistHost : Forms.UserControl
    {
        private readonly ConfHist m_ConfHist = new ConfHist();

        public ConfHistHost()
        {
            Controls.Add(new ElementHost { Dock = Forms.DockStyle.Fill, Child = m_ConfHist });
        }

        public void RefreshView(Array Source, bool TimeOnly)
        {
            m_ConfHist.RefreshView(Source, TimeOnly);
        }
    }

    public static class CbwTieTableHost
    {
        /// <summary>
        /// Shows the CBW-Tie Table of a node and its tie node; changed ties are handed to onChanged.
        /// </summary>
        public static void ShowDialog(ulong nodeId, byte ringNumNear, byte nodeNumNear, byte ringNumTie, byte nodeNumTie,
            IEnumerable<CbwTieItem> cbwTies, Action<IEnumerable<CbwTieItem>> onChanged)
        {
            CbwTieTable table = new CbwTieTable(nodeId);
            table.CbwTies = cbwTies;
            table.RingNumNear = ringNumNear;
            table.NodeNumNear = nodeNumNear;
            table.RingNumTie = ringNumTie;
            table.NodeNumTie = nodeNumTie;
            table.OnCbwTiesChanged += (id, ties) => onChanged(ties);
            table.PopulateTieTable();
            table.ShowDialog();
        }
    }
}
