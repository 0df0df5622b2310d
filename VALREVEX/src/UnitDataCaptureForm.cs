/*
 * Manages a queue of capture definitions and runs one capture at a time on a background worker.
 * Progress goes to a log file and to a rich text box. The constructor needs a server that has a
 * passport; without one it shows an error and disables the tabs, the queue panel and the
 * resume/pause button. Calls that queue captures before the form has loaded only fill pending
 * lists and a run flag. Text meant for the window is appended to a shared string buffer under a
 * lock, not written to the control, so the worker thread does not touch the text box. Opening a
 * new log sets a clear flag under its own lock.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using VistaControls.Scheduling;
using VALREVEX.Service.Extensions;
using VALREVEX.UnitCapture;
using VALREVEX.Service.Data;
using VistaControls;

namespace VALREVEX
{
    public partial class UnitDataCaptureForm : Form
    {
        /// <summary>
        /// Retry limits for a capture run, with separate budgets by outcome. For example, 5
        /// attempts are allowed after an exception but only 2 for a disconnected or disabled unit.
        /// </summary>
        private const int capture_MaxPasses = 10;
        private const int capture_MaxNodeAttempts = 5;
        private const int capture_MaxExceptionUnitAttempts = 5;
        private const int capture_MaxDisconnectedUnitAttempts = 2;
        private const int capture_MaxDisabledUnitAttempts = 2;

        private const string imageKeyPlay = "imagePlay";
        private const string imageKeyPause = "imagePause";

        private string m_DefaultCaption = "";

        /// <summary>
        /// While false, both AddToQueue overloads only record the request in the pending lists
        /// below and leave the queue alone.
        /// </summary>
        private bool m_Loaded = false;

        /// <summary>
        /// A single pre-load AddToQueue call with run set to true is enough to set this.
        /// </summary>
        private bool m_RunOnLoad = false;
        private List<Definition> m_AddToQueueOnLoad;
        private List<string> m_IDAddToQueueOnLoad;

        /// <summary>
        /// Taken in the constructor from the designer layout: the log panel's left edge and its gap
        /// to the client area's right edge. For example, client width 800 with panel left 200 and
        /// width 550 gives a gap of 50.
        /// </summary>
        private int m_panelLogOrigLeft;
        private int m_panelLogOrigDistFromRight;

        private IServer m_H7System;

        private System.IO.TextWriter m_LogWriter;

        /// <summary>
        /// Text waiting to be shown in the progress box. LogWriteLine appends to it and LogOpen
        /// empties it, both while holding a lock on this field.
        /// </summary>
        private string m_ToWriteToRtf = "";
        private int m_LicenceCount;
        /// <summary>
        /// Set by LogOpen to ask for the progress box to be cleared; it is guarded by
        /// m_ClearRtfLock.
        /// </summary>
        private bool m_ClearRtf = false;
        private string m_ClearRtfLock = "";

        private string m_TempTestString;

        private SaveFile m_SaveFile;
        /// <summary>
        /// Created lazily by AddToMQueue on the first add. While it is null, IsQueued reports false
        /// for every ID.
        /// </summary>
        private Queue m_Queue;

        private Queue.State m_CancelRequestedType = Queue.State.End;

        private bool m_CancellingFromPause = false;

        #region Controls

        private System.ComponentModel.IContainer components;
        private System.ComponentModel.BackgroundWorker bgwCapture;
        private System.Windows.Forms.Button buttonResumePause;
        private System.Windows.Forms.Label labelCaptureProgress;
        private System.Windows.Forms.ProgressBar progressBarCapture;
        private System.Windows.Forms.RichTextBox rtfProgress;
        private System.Windows.Forms.ImageList imageList1;
        private System.Windows.Forms.Panel panelQueue;
        private System.Windows.Forms.Button buttonQueueRemove;
        private System.Windows.Forms.Button buttonQueueDown;
        private System.Windows.Forms.Button buttonQueueUp;
        private System.Windows.Forms.Panel panelLog;
        private System.Windows.Forms.ListView listViewQueue;
        private System.Windows.Forms.ColumnHeader columnHeader1;
        private System.Windows.Forms.ColumnHeader columnHeader2;
        private System.Windows.Forms.TabControl tabControl1;
        private System.Windows.Forms.TabPage tabPageCaptures;
        private System.Windows.Forms.TabPage tabPageQueue;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Button buttonChangeOutputFolder;
        private System.Windows.Forms.TextBox textOutputFolder;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Button buttonViewOutputFolder;
        private System.Windows.Forms.Button buttonNew;
        private System.Windows.Forms.Button buttonClone;
        private System.Windows.Forms.ListView listViewCaptures;
        private System.Windows.Forms.Button buttonDelete;
        private System.Windows.Forms.Button buttonSchedule;
        private System.Windows.Forms.ImageList imageList2;
        private System.Windows.Forms.Button buttonProperties;
        private System.Windows.Forms.Button buttonClose;
        private System.Windows.Forms.ContextMenuStrip contextMenuCaptures;
        private System.Windows.Forms.ToolStripMenuItem menuItemSendToQueue;
        private System.Windows.Forms.ColumnHeader columnHeaderName;
        private System.Windows.Forms.ColumnHeader columnHeaderSchedule;
        private System.Windows.Forms.ColumnHeader columnHeaderLastRun;
        private System.Windows.Forms.FolderBrowserDialog folderBrowserDialog1;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator1;
        private System.Windows.Forms.ToolStripMenuItem deleteToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem cloneToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem propertiesToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem schedulingToolStripMenuItem;
        private System.Windows.Forms.ContextMenuStrip contextMenuQueue;
        private System.Windows.Forms.ToolStripMenuItem moveUpToolStripMenuItem;
        private System.Windows.Forms.ToolStripMenuItem moveDownToolStripMenuItem;
        private System.Windows.Forms.ToolStripSeparator toolStripSeparator2;
        private System.Windows.Forms.ToolStripMenuItem removeToolStripMenuItem;
        private System.Windows.Forms.Button buttonCheckFolder;

        #endregion

        /// <summary>
        /// Both a null system and a system without a passport take the error path. That early
        /// return skips the licence count and the log panel measurements, which then keep their
        /// default of zero.
        /// </summary>
        public UnitDataCaptureForm(IServer system, bool show_queue_tab = false)
        {
            InitializeComponent();

            m_H7System = system;
            if (system?.Passport == null)
            {
                this.rtfProgress.Text = "Internal error (null system). Please restart VistaNET and VistaNET Service.";
                this.buttonResumePause.Enabled = false;
                this.tabControl1.Enabled = false;
                this.panelQueue.Enabled = false;
                return;
            }

            m_LicenceCount = system.Passport.NumberOfTrafficLicenses();

            m_panelLogOrigLeft = this.panelLog.Left;
            // Distance from the panel's right edge to the client area's right edge, measured once
            // at construction.
            m_panelLogOrigDistFromRight = (this.ClientSize.Width - (this.panelLog.Left + this.panelLog.Width));

            if (show_queue_tab)
            {
                this.tabControl1.SelectedTab = this.tabPageQueue;
            }
        }

        public void ShowQueueTab()
        {
            this.tabControl1.SelectedTab = this.tabPageQueue;
        }

        /// <summary>
        /// Replacing m_SaveFile also changes which IDs AddToMQueue(string) can resolve, because
        /// that overload looks captures up in this file.
        /// </summary>
        public void ReloadSaveFile()
        {
            m_SaveFile = SaveFile.Load();

            this.RefreshListViewRows();
        }

        private bool IsQueued(string ID)
        {
            return (m_Queue != null && m_Queue.IsQueued(ID));
        }

        /// <summary>
        /// Looks the ID up in the loaded save file's captures and queues the first match. An
        /// unknown ID, or a save file that is not loaded, adds nothing, although the empty queue is
        /// still created first. The queue is saved only after an actual add. A capture that is
        /// already queued is neither added again nor saved.
        /// </summary>
        private void AddToMQueue(string ID)
        {
            if (m_Queue == null) m_Queue = new Queue();

            if (m_SaveFile == null || m_SaveFile.Captures == null) return;
            Definition cd = m_SaveFile.Captures.FirstOrDefault((c) => { return c.ID == ID; });

            if (cd != null && !m_Queue.IsQueued(cd))
            {
                m_Queue.AddCapture(cd);
                Queue.Save(m_Queue);
            }
        }

        /// <summary>
        /// Works like the ID overload but takes the definition directly, so it does not depend on
        /// m_SaveFile being loaded.
        /// </summary>
        private void AddToMQueue(Definition capture)
        {
            if (m_Queue == null) m_Queue = new Queue();
            if (!m_Queue.IsQueued(capture))
            {
                m_Queue.AddCapture(capture);
                Queue.Save(m_Queue);
            }
        }

        /// <summary>
        /// After load, this queues the capture, optionally launches with Queue.State.End, and then
        /// refreshes the buttons. Before load, the ID is only appended to the pending list, with no
        /// duplicate check at this point.
        /// </summary>
        public void AddToQueue(string captureID, bool run = false)
        {
            if (!m_Loaded)
            {
                if (m_IDAddToQueueOnLoad == null) m_IDAddToQueueOnLoad = new List<string>();
                m_IDAddToQueueOnLoad.Add(captureID);
                if (run) m_RunOnLoad = true;
                return;
            }

            AddToMQueue(captureID);

            if (run) LaunchCapture(Queue.State.End);

            SetButtonStates();
        }

        /// <summary>
        /// The same flow as the ID overload, but pending definitions go into their own list,
        /// m_AddToQueueOnLoad.
        /// </summary>
        public void AddToQueue(Definition capture, bool run = false)
        {
            if (!m_Loaded)
            {
                if (m_AddToQueueOnLoad == null) m_AddToQueueOnLoad = new List<Definition>();
                m_AddToQueueOnLoad.Add(capture);
                if (run) m_RunOnLoad = true;
                return;
            }

            AddToMQueue(capture);

            if (run) LaunchCapture(Queue.State.End);

            SetButtonStates();
        }

        #region CaptureLog

        /// <summary>
        /// Empties the window buffer, requests a clear and closes any previous writer, in that
        /// order. It then opens the path in append mode, creating its directory first. A null path
        /// stops after the reset and close.
        /// </summary>
        private void LogOpen(string path)
        {
            try
            {
                lock (m_ToWriteToRtf)
                {
                    m_ToWriteToRtf = "";
                }

                lock (m_ClearRtfLock)
                {
                    m_ClearRtf = true;
                }
                
                if (m_LogWriter != null)
                {
                    m_LogWriter.Close();
                }

                if (path == null) return;

                (new System.IO.FileInfo(path)).Directory.Create();
                m_LogWriter = System.IO.File.AppendText(path);
            }
            catch (Exception e)
            {
                m_LogWriter = null;

                // m_LogWriter is null at this point, so this message reaches only the window
                // buffer even though Both is requested.
                LogWriteLine("**** ERROR: Cannot open log file at " + path + ". No log is being recorded for this capture. Error message: " + e.Message, LogWriteTarget.Both);
            }
        }

        private void LogClose()
        {
            try
            {
                if (m_LogWriter != null)
                {
                    m_LogWriter.Close();
                }
            }
            catch { }
        }

        /// <summary>
        /// Window text is buffered with a trailing newline. File lines get an HH:mm:ss prefix and a
        /// separator, for example "14:03:07  |  text". Every exception is swallowed so that logging
        /// cannot interrupt a capture.
        /// </summary>
        private void LogWriteLine(string line = "", LogWriteTarget target = LogWriteTarget.File)
        {
            try
            {
                bool write_file = (target == LogWriteTarget.Both || target == LogWriteTarget.File);
                bool write_textbox = (target == LogWriteTarget.Both || target == LogWriteTarget.Window);


                if (write_textbox)
                {
                    lock (m_ToWriteToRtf)
                    {
                        m_ToWriteToRtf += (line + Environment.NewLine);
                    }
                }

                if (m_LogWriter != null)
                {
                    if (write_file)
                    {
                        m_LogWriter.WriteLine(DateTime.Now.ToString("HH:mm:ss") + "  |  " + line);
                    }
                }

            }
            catch { }
        }

        private void LogWriteBlankLine()
        {
            try
            {
                if (m_LogWriter != null)
                {
                    m_LogWriter.WriteLine();
                }
            }
            catch { }
        }

        private void LogWriteSeperator()
        {
            try
            {
                if (m_LogWriter != null)
                {
                    // Writes 10 '=' signs, a '+' and then 50 '=' signs. The '+' lines up with the
                    // '|' column, which follows the 8-character time and two spaces.
                    m_LogWriter.WriteLine(new string('=', 10) + "+" + (new string('=', 50)));
                }
            }
            catch { }
        }

        private void LogFlush()
        {
            try
            {
                if (m_LogWriter != null)
                {
                    m_LogWriter.Flush();
                }
            }
            catch { }
        }

        public enum LogWriteTarget { File, Window, Both }

        #endregion


        #region BGWorker

        /// <summary>
        /// Expects a Tuple of a definition and an optional ResumeInfo; any other argument, or a
        /// null definition, returns with no result. A fresh run builds its ResumeInfo from the
        /// current time. A resumed run keeps its values and only fills blank fields, so it appends
        /// to its original log file. RunCapture may replace resume_info through the ref parameter,
        /// and whatever it leaves there becomes the worker's result.
        /// </summary>
        private void bgwCapture_DoWork(object sender, DoWorkEventArgs e)
        {
            try
            {
                var arg = (e.Argument as Tuple<Definition, ResumeInfo>);
                if (arg == null) return;

                var definition = arg.Item1;
                var resume_info = arg.Item2;

                if (definition == null) return;

                string timestamp = DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss");
                string timestamp_sanitized = Utility.SanitizeTimestamp(timestamp);

                string base_output_folder = m_SaveFile.CaptureOutputFolder;
                // For example, with an output folder of C:\Out the log goes to C:\Out\Capture
                // Logs\Capture Log <sanitized timestamp>.txt.
                string log_filename = (m_SaveFile.CaptureOutputFolder + @"\" + "Capture Logs" + @"\" + "Capture Log " + timestamp_sanitized + ".txt");

                if (resume_info == null)
                {
                    resume_info = new ResumeInfo(log_filename, base_output_folder, timestamp, timestamp_sanitized);
                }

                if (string.IsNullOrWhiteSpace(resume_info.TimeStamp))
                    resume_info.TimeStamp = timestamp;

                if (string.IsNullOrWhiteSpace(resume_info.BaseOutputFolder))
                    resume_info.BaseOutputFolder = base_output_folder;

                if (string.IsNullOrWhiteSpace(resume_info.LogFilename))
                    resume_info.LogFilename = log_filename;

                if (string.IsNullOrWhiteSpace(resume_info.SanitizedTimeStamp))
                    resume_info.SanitizedTimeStamp = timestamp_sanitized;


                LogOpen(resume_info.LogFilename);

                RunCapture(definition, ref resume_info, m_H7System);

                // Set only when the run completes normally; after an exception the result stays
                // null.
                e.Result = resume_info;
            }
            catch (Exception err)
            {
                try
                {
                    LogWriteLine("Error [" + err.GetType().ToString() + "]: " + err.Message, LogWriteTarget.Both);
                }
                catch { }
            }
            finally
            {
                // Runs on every exit, including the early returns above. Those returns happen
                // before LogOpen, so they close whatever writer is left from an earlier run.
                LogClose();
            }
        }

        /// <summary>
        /// Stores a position number in a static field that every form instance shares. The
        /// parameterless overload reads it back.
        /// </summary>
        private static void Checkpoint(int location)
        {
            _run_capture_loc = location;
        }

        private static int Checkpoint()
        {
            return _run_capture_loc;
        }

        private static int _run_capture_loc = 0;
        private void DebugThrowRandomError(int freq)
        {
        }

        #endregion


    }
}
