/*
 * Runs the queue tab of the unit capture form. On load it restores the saved capture definitions
 * and queue, adds any captures requested before the form opened, and can restart a run. On close
 * it saves both. In between it serves the buttons and context menu that pause or resume the run,
 * reorder or remove queue entries, pick and open the output folder, and queue a backup capture
 * after a folder check. The handlers share m_Queue, m_SaveFile and the bgwCapture worker. Most
 * handlers unhook the user edit events before touching controls and rehook them in a finally
 * block, so changes the code makes to the controls are not taken for user edits.
 */
using System;
using System.Collections.Generic;
using System.ComponentModel;
using System.Linq;
using System.Windows.Forms;
using System.IO;
using VALREVEX.UnitCapture;
using System.Diagnostics;

namespace VALREVEX
{
	public partial class UnitDataCaptureForm : System.Windows.Forms.Form
	{
		#region Startup
		/// <summary>
		/// Stops early when the system root is unavailable. Otherwise it loads the save file before
		/// the queue, queues the pending definitions, and relaunches when asked to or when the
		/// queue was saved while Running.
		/// </summary>
		private void UnitTrafficDataCapture_Load(object sender, EventArgs e)
		{
            // Stored before any other step here can change the form's Text.
            m_DefaultCaption = Text;
            if (m_H7System == null || m_H7System.Root == null)
            {
                MessageBox.Show("Error: Could not contact VistaNetService. Please restart VistaNET and VistaNetService. If the error persists, please contact technical support.");
                // Return runs before the try is entered, so SetButtonStates and the rehooking in
                // finally are skipped for a window that is closing anyway.
                this.Close();
                return;
            }
            try
            {
                // Unhooked so that filling the list and the output folder box below is not handled
                // as user edits.
                UnhookAllUserEditEvents();
                m_SaveFile = SaveFile.Load();
                // A null result is replaced by an empty SaveFile, so the steps after it can rely
                // on m_SaveFile being set.
                if (m_SaveFile == null)
                {
                    m_SaveFile = new SaveFile();
                }
                RefreshListViewRows();
                textOutputFolder.Text = m_SaveFile.CaptureOutputFolder;
                folderBrowserDialog1.SelectedPath = m_SaveFile.CaptureOutputFolder;
                m_Queue = Queue.Load();
                if (m_Queue == null)
                {
                    m_Queue = new Queue();
                }
                // Set only after both the save file and the queue exist, before pending captures
                // are added or a run is launched.
                m_Loaded = true;
                if (m_AddToQueueOnLoad != null)
                {
                    foreach (Definition d in m_AddToQueueOnLoad)
                    {
                        m_Queue.AddCapture(d);
                    }
                }
                if (m_IDAddToQueueOnLoad != null)
                {
                    foreach (string captureID in m_IDAddToQueueOnLoad)
                    {
                        // IDs are matched against the saved captures. An ID with no match is
                        // skipped without a message.
                        Definition d = m_SaveFile.Captures.FirstOrDefault(c => c.ID == captureID);
                        if (d != null)
                        {
                            m_Queue.AddCapture(d);
                        }
                    }
                }
                // Besides an explicit run request, a queue saved in the Running state, for example
                // because the form closed mid-run, is started again.
                if (m_RunOnLoad || m_Queue.CurrentState == Queue.State.Running)
                {
                    LaunchCapture(Queue.State.Running);
                }
            }
            catch (Exception ex)
            {
                // A failure while loading keeps the saved queue, also when it fails before the
                // queue is read; an empty queue is used only when none was saved. That queue is
                // what FormClosing later saves.
                MessageBox.Show("Error while loading Unit Capture: " + ex.Message);
                if (m_Queue == null)
                {
                    m_Queue = Queue.Load() ?? new Queue();
                }
            }
            finally
            {
                try
                {
                    // Wrapped on its own so that an exception here cannot stop
                    // HookAllUserEditEvents from running.
                    SetButtonStates();
                }
                catch
                {
                }
                HookAllUserEditEvents();
            }
		}

		/// <summary>
		/// The queue and save file are written on every close attempt. If the worker is still busy
		/// the close is cancelled, but the state has already been saved.
		/// </summary>
		private void UnitDataCaptureForm_FormClosing(object sender, FormClosingEventArgs e)
		{
            try
            {
                UnhookAllUserEditEvents();
			    Queue.Save(m_Queue);
			    SaveFile.Save(m_SaveFile);
                if (bgwCapture.IsBusy)
                {
                    e.Cancel = true;
                }
            }
            finally
            {
                HookAllUserEditEvents();
            }
		}
        #endregion

        /// <summary>
        /// Acts as a toggle. Running records Paused as the cancel reason and asks the worker to
        /// stop. Paused relaunches. Idle relaunches only if something is queued. The queue is saved
        /// afterwards in every case.
        /// </summary>
        private void buttonResumePause_Click(object sender, EventArgs e)
        {
            if (m_Queue == null || m_Queue.CaptureQueue == null)
            {
                MessageBox.Show("Error: null queue. Please close and re-open the Unit Capture window.");
                return;
            }
            try
            {
                UnhookAllUserEditEvents();
                switch (m_Queue.CurrentState)
                {
                    case Queue.State.Running:
                        // The reason is set before CancelAsync, so it is already in place when the
                        // cancellation is handled.
                        m_CancelRequestedType = Queue.State.Paused;
                        bgwCapture.CancelAsync();
                        break;
                    case Queue.State.Paused:
                        LaunchCapture(Queue.State.Running);
                        break;
                    case Queue.State.Idle:
                        if (m_Queue.IsAnyQueued())
                        {
                            LaunchCapture(Queue.State.Running);
                        }
                        break;
                }
                Queue.Save(m_Queue);
                SetButtonStates();
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        /// <summary>
        /// The menu opens only for a right click that lands inside the focused row. Clicks on empty
        /// list space are ignored.
        /// </summary>
        private void listViewQueue_MouseClick(object sender, MouseEventArgs e)
        {
            if (e.Button == MouseButtons.Right)
            {
                if (listViewQueue.FocusedItem != null)
                {
                    if (listViewQueue.FocusedItem.Bounds.Contains(e.Location))
                    {
                        contextMenuQueue.Show(Cursor.Position);
                    }
                }
            }
        }

        private void moveUpToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (SanityCheck())
                {
                    if (listViewQueue.FocusedItem != null)
                    {
                        // The list row index is passed directly as the queue position.
                        int sel = listViewQueue.FocusedItem.Index;
                        QueueListMoveUp(sel);
                    }
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void moveDownToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (SanityCheck())
                {
                    if (listViewQueue.FocusedItem != null)
                    {
                        int sel = listViewQueue.FocusedItem.Index;
                        QueueListMoveDown(sel);
                    }
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void removeToolStripMenuItem_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (SanityCheck())
                {
                    if (listViewQueue.FocusedItem != null)
                    {
                        int sel = listViewQueue.FocusedItem.Index;
                        QueueListRemove(sel);
                    }
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        /// <summary>
        /// Refuses to open without a focused row or a queue. Otherwise it enables each item
        /// according to the row's position and the queue state.
        /// </summary>
        private void contextMenuQueue_Opening(object sender, CancelEventArgs e)
        {
            if (listViewQueue.FocusedItem == null)
            {
                e.Cancel = true;
                return;
            }
            if (m_Queue == null || m_Queue.CaptureQueue == null)
            {
                e.Cancel = true;
                return;
            }
            int sel = listViewQueue.FocusedItem.Index;
            // When the queue is not Idle, the first entry stays fixed, so row 1 may not move up
            // into it. For example, with 4 entries while Running, Move Up is enabled for rows 2
            // and 3; when Idle, it is enabled for rows 1 to 3.
            moveUpToolStripMenuItem.Enabled = (sel >= 2 || (sel == 1 && m_Queue.CurrentState == Queue.State.Idle));
            // The last row can never move down. With 4 entries while Running, rows 1 and 2
            // qualify; when Idle, rows 0, 1 and 2 qualify.
            moveDownToolStripMenuItem.Enabled = (sel >= 1 && sel <= m_Queue.CaptureQueue.Count - 2 || (sel == 0 && m_Queue.CurrentState == Queue.State.Idle));
            removeToolStripMenuItem.Enabled = (sel >= 0 && sel <= m_Queue.CaptureQueue.Count);
        }

		/// <summary>
		/// Re-evaluates the queue buttons each time the list selection changes.
		/// </summary>
		private void QueueListSelectionChanged(object sender, EventArgs e)
		{
            try
            {
                UnhookAllUserEditEvents();
                SetQueueButtonStates();
            }
            finally
            {
                HookAllUserEditEvents();
            }
		}

        private void buttonQueueUp_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (listViewQueue.SelectedIndices.Count > 0)
                {
                    int sel = listViewQueue.SelectedIndices[0];
                    string oldSelID = "";
                    // The entry's ID is taken before the move. If the index lookup fails, an empty
                    // ID is used instead.
                    try { oldSelID = m_Queue.CaptureQueue[sel].ID; } catch { oldSelID = ""; }
                    QueueListMoveUp(sel);
                    try
                    {
                        // The entry is found again by ID rather than by assuming sel - 1, so the
                        // selection follows it wherever it ended up.
                        int newSel = m_Queue.CaptureQueue.FindIndex(c => c.ID == oldSelID);
                        // FindIndex returns -1 when no entry matches. The bounds check also guards
                        // against the list having fewer rows than the queue.
                        if (newSel >= 0 && newSel < listViewQueue.Items.Count)
                        {
                            listViewQueue.Items[newSel].Selected = true;
                        }
                    }
                    catch { }
                }
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void buttonQueueDown_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (listViewQueue.SelectedIndices.Count > 0)
                {
                    int sel = listViewQueue.SelectedIndices[0];
                    string oldSelID = "";
                    // Same ID capture as in buttonQueueUp_Click, so the selection follows the
                    // entry after it moves down.
                    try { oldSelID = m_Queue.CaptureQueue[sel].ID; } catch { oldSelID = ""; }
                    QueueListMoveDown(sel);
                    try
                    {
                        int newSel = m_Queue.CaptureQueue.FindIndex(c => c.ID == oldSelID);
                        if (newSel >= 0 && newSel < listViewQueue.Items.Count)
                        {
                            listViewQueue.Items[newSel].Selected = true;
                        }
                    }
                    catch { }
                }
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void buttonQueueRemove_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                if (listViewQueue.SelectedIndices.Count > 0)
                {
                    // Only the first selected row is removed.
                    QueueListRemove(listViewQueue.SelectedIndices[0]);
                }
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void buttonChangeOutputFolder_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                folderBrowserDialog1.SelectedPath = textOutputFolder.Text;
                if (folderBrowserDialog1.ShowDialog() == DialogResult.OK)
                {
                    string res = folderBrowserDialog1.SelectedPath;
                    bool ok = true;
                    // Paths longer than 70 characters need confirmation. For an 85-character path
                    // the warning shows the count 85, and Cancel leaves the current folder
                    // unchanged.
                    if (res.Length > 70)
                    {
                        ok = MessageBox.Show("The selected output folder: " + Environment.NewLine + Environment.NewLine + res + Environment.NewLine +
                            Environment.NewLine + "contains " + res.Length.ToString() + " characters. It is recommended " + "to select a path of 70 characters or less, or else it is possible some units will not save properly. Are you sure you want to select this path?",
                            "Warning: Long path name", MessageBoxButtons.OKCancel) == DialogResult.OK;
                    }
                    if (ok)
                    {
                        textOutputFolder.Text = folderBrowserDialog1.SelectedPath;
                        m_SaveFile.CaptureOutputFolder = folderBrowserDialog1.SelectedPath;
                        // Saved at once rather than waiting for the form to close.
                        SaveFile.Save(m_SaveFile);
                    }
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void buttonViewOutputFolder_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                // If the folder is missing, the user is offered to create it. If they decline, the
                // second Exists check fails and nothing is opened.
                bool exists = Directory.Exists(textOutputFolder.Text);
                if (!exists)
                {
                    if (MessageBox.Show("Folder does not yet exist. Create it now?", "", MessageBoxButtons.OKCancel) == DialogResult.OK)
                    {
                        Directory.CreateDirectory(textOutputFolder.Text);
                    }
                }
                if (Directory.Exists(textOutputFolder.Text))
                {
                    // Starting a directory path opens it with the shell's default folder handler.
                    Process.Start(textOutputFolder.Text);
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }

        private void buttonCheckFolder_Click(object sender, EventArgs e)
        {
            try
            {
                UnhookAllUserEditEvents();
                // Only allowed while Idle. Returning inside try still runs the finally block that
                // rehooks the events.
                if (m_Queue.CurrentState != Queue.State.Idle)
                {
                    return;
                }
                UnitDataCaptureFolderCheckForm fCheck = new UnitDataCaptureFolderCheckForm(m_H7System, m_SaveFile.CaptureOutputFolder);
                fCheck.StartPosition = FormStartPosition.CenterParent;
                DialogResult r = fCheck.ShowDialog();
                if ((r == System.Windows.Forms.DialogResult.OK) && fCheck.RunCapture)
                {
                    if (SanityCheck())
                    {
                        if ((m_Queue != null) && (m_Queue.CaptureQueue != null) && (fCheck.EntitiesToCapture != null))
                        {
                            // Counts nodes across all rings of all selected entities. For example,
                            // entities whose rings hold 3 and 0 nodes give 3, so the backup is
                            // queued; a total of 0 queues nothing.
                            if (fCheck.EntitiesToCapture.Sum(net => net.Rings.Sum(ring => ring.Nodes.Count)) > 0)
                            {
                                Definition def = new Definition();
                                def.EntityList = fCheck.EntitiesToCapture;
                                def.DataToSave = Definition.DataToSaveType.DetectorEventsAndTimingStatus;
                                def.Scheduled = false;
                                // The name is the current date as day, abbreviated month and
                                // four-digit year.
                                def.Name = "Backup " + DateTime.Now.ToString("d-MMM-yyyy");
                                AddToQueue(def, true);
                                // Switches to the queue tab so the new entry is visible.
                                tabControl1.SelectedTab = tabPageQueue;
                            }
                        }
                    }
                }
            }
            catch
            {
            }
            finally
            {
                HookAllUserEditEvents();
            }
        }
        #region HookUnhook
        /// <summary>
        /// Unhooks the captures-side handlers first, then the queue-side ones.
        /// </summary>
        private void UnhookAllUserEditEvents()
        {
            UnhookCapturesUserEditEvents();
            UnhookQueueUserEditEvents();
        }

        /// <summary>
        /// Rehooks the handlers in the same order they were unhooked.
        /// </summary>
        private void HookAllUserEditEvents()
        {
            HookCapturesUserEditEvents();
            HookQueueUserEditEvents();
        }
        #endregion

        /// <summary>
        /// Disposes the designer components container before the base form.
        /// </summary>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }
    }
}
