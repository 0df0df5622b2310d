using System;
using System.Collections.Generic;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Unit data capture and the traffic-analyser capture in the main window:
    /// the Network menu's "Traffic Capture..." (TrafficAnalyzerCapture, WPF) and "Save Unit Data to
    /// File..." (UnitDataCaptureForm), and the scheduler that queues the saved captures when due.
    /// </summary>
    public partial class MainForm
    {
        private UnitDataCaptureForm m_UnitDataCaptureForm;
        private Timer m_CaptureScheduleTimer;

        private void InitializeCapture()
        {
            NetworkMenu.DropDownItems.AddRange(new ToolStripItem[] {
                new ToolStripSeparator(),
                Item(MainFormStrings.TrafficCapture + "...", (s, e) => Run(() => TrafficAnalyzerCaptureHost.Show(m_H7System))),
                Item(MainFormStrings.SaveUnitDataToFile + "...", (s, e) => ShowUnitDataCapture()) });

            // "Scheduled captures will only be executed if the VistaNET Client is running at the specified
            // time ... the next time the client is opened" (UnitDataCaptureForm): checked at start and then
            // every 30 seconds.
            m_CaptureScheduleTimer = new Timer { Interval = 30000 };
            m_CaptureScheduleTimer.Tick += (s, e) => QueueDueCaptures(DateTime.Now);
            Shown += (s, e) => { QueueDueCaptures(DateTime.Now); m_CaptureScheduleTimer.Start(); };
            FormClosed += (s, e) => m_CaptureScheduleTimer.Stop();
        }

        /// <summary>The unit data capture window (one per main window), shown.</summary>
        public UnitDataCaptureForm ShowUnitDataCapture(bool show_queue_tab = false)
        {
            if (m_UnitDataCaptureForm == null || m_UnitDataCaptureForm.IsDisposed)
            {
                m_UnitDataCaptureForm = new UnitDataCaptureForm(m_H7System, show_queue_tab);
            }
            else if (show_queue_tab)
            {
                m_UnitDataCaptureForm.ShowQueueTab();
            }
            m_UnitDataCaptureForm.Show();
            m_UnitDataCaptureForm.BringToFront();
            return m_UnitDataCaptureForm;
        }

        /// <summary>Queues and runs the saved captures whose scheduled time has come.</summary>
        public void QueueDueCaptures(DateTime now)
        {
            List<string> due;
            try
            {
                due = UnitCapture.SaveFile.TakeDueCaptures(now);
            }
            catch
            {
                return;
            }
            if (due.Count == 0)
                return;

            var form = ShowUnitDataCapture(true);
            form.ReloadSaveFile();
            foreach (var id in due)
                form.AddToQueue(id, true);
        }
    }
}
