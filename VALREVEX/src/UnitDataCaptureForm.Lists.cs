/*
 * Manages the capture list tab, the capture queue tab and the background capture worker's
 * callbacks, and writes unit data and network structure to files. User actions from the capture
 * list (new, clone, edit, schedule, delete, send to queue) change m_SaveFile.Captures, persist it
 * with SaveFile.Save, and then resync the ListView with RefreshListViewRows. LaunchCapture starts
 * bgwCapture on a copy of the queue head. The ProgressChanged and RunWorkerCompleted handlers
 * update the UI. Completion stamps the capture's finish time, advances the queue and chains the
 * next launch. m_CancelRequestedType is shared state: Running means no pause or stop is pending,
 * and Paused or Stopped records which one was requested. Handlers that change controls unhook the
 * user-edit events first and rehook them in finally, so that code-driven changes do not fire
 * selection handlers.
 */
using System;
using System.Collections.Generic;
using System.Windows.Forms;
using System.Linq;
using System.Diagnostics;
using System.IO;
using System.ComponentModel;
using System.Data;
using System.Xml.Serialization;
using VALREVEX.Service.Extensions;
using VALREVEX.UnitCapture;

namespace VALREVEX
{
	public partial class UnitDataCaptureForm : Form
	{
		#region Utility Methods
		/// <summary>
		/// Utility method to get the type component of the node ID
		/// </summary>
		static private uint GetNodeIDType(ulong value)
		{
			// Shifts right by 28 and masks the low 4 bits, so the type comes from bits 28–31 and
			// is in the range 0–15. For example, 0x35000000 >> 28 = 0x3, which masks to 3. Any
			// higher bits are dropped by the mask.
			return ((uint)(value >> 28) & 0xF);
		}

		/// <summary>
		/// Writes a line-based text file: a version header, then model name, numeric type, option,
		/// address and item count, then a separator of 16 '=' characters, then six lines per item,
		/// each item ending with "===". The result reports Success, plus a Warning when no item has
		/// a non-blank value.
		/// </summary>
		private SaveUCFResult SaveUCF(global::VALREVEX.Service.Data.IUnit unit, List<InventoryItem> data, string filename, string timestamp)
		{
			SaveUCFResult res = new SaveUCFResult();

			TextWriter tw = null;
			try
			{
				// These counters only decide which warning message, if any, is returned after
				// writing.
				uint emptyValues = 0;
				uint nonEmptyValues = 0;

				//Ensure the directory exists
				(new FileInfo(filename)).Directory.Create();

				//Write the file
				string versionstring = "VUX 2 - VistaNET Unit Data Exchange File, version 2";
				// A null, empty or whitespace timestamp leaves the header line unchanged.
				if (!string.IsNullOrWhiteSpace(timestamp))
					versionstring += " [timestamp=" + timestamp + "]";

				// File.CreateText replaces any existing file at this path.
				tw = File.CreateText(filename);
				tw.WriteLine(versionstring);
				tw.WriteLine(unit.ModelName);
				tw.WriteLine((int)unit.TypeID());
				tw.WriteLine(unit.Option());
				tw.WriteLine(unit.Address);
				// The count written here is data.Count, so it includes items with blank values; it
				// tells a reader how many item blocks follow.
				tw.WriteLine(data.Count);
				tw.WriteLine("=".PadRight(16, '='));
				foreach (var item in data)
				{
					tw.WriteLine(item.GroupIndex);
					tw.WriteLine(item.DatapointIndex);
					tw.WriteLine(item.ArrayIndex);
					tw.WriteLine(item.GroupName);
					tw.WriteLine(item.DatapointName);
					tw.WriteLine(item.Value);
					tw.WriteLine("===");
					// A whitespace-only value counts as empty.
					if (string.IsNullOrWhiteSpace(item.Value))
						emptyValues++;
					else
						nonEmptyValues++;
				}
				// Success stays true even with a warning. Example: three items, all blank, give
				// emptyValues = 3 and the "all blank" message. An empty list gives both counters 0
				// and the "no datapoints" message.
				if (nonEmptyValues == 0)
				{
					res.Warning = true;
					if (emptyValues == 0)
						res.Message = "Got no datapoints for this unit.";
					else
						res.Message = "All of the data for this unit is blank. It may not have saved correctly.";
				}

				//All OK
				res.Success = true;
			}
			catch (Exception e)
			{
				// Failures from directory creation, file creation or reading the unit's properties
				// all land here and report the exception text instead of succeeding. Lines written
				// before the failure stay in the file.
				res.Success = false;
				res.Message = e.Message;
			}
			finally
			{
				// Closing in finally flushes the buffered text and releases the file handle on
				// both the success and the failure path.
				if (tw != null)
					tw.Close();
			}

			return res;
		}
		#endregion

		/// <summary>
		/// Serializes the network object to XML at the given path. A null network writes nothing
		/// and logs nothing, and write errors are logged rather than thrown.
		/// </summary>
		private void SerializeRing(ExternalNetworkStructure.Network network, string filename)
		{
			if (network != null)
			{
				try
				{
					XmlSerializer s = new XmlSerializer(typeof(ExternalNetworkStructure.Network));

					//Ensure the directory exists
					(new FileInfo(filename)).Directory.Create();

					// StreamWriter with only a path overwrites any existing file.
					StreamWriter tw = new StreamWriter(filename);
					s.Serialize(tw, network);
					tw.Close();
				}
				catch { LogWriteLine("**** TA: Error writing to " + filename, LogWriteTarget.File); }
				finally { LogWriteLine("**** TA: Wrote " + filename, LogWriteTarget.File); }
			}
		}

		#region Background Worker

		/// <summary>
		/// Drains two shared buffers into the progress box: a pending-clear flag and accumulated
		/// text. Each is read and reset under its lock so that a clear is applied once and each
		/// chunk of text is appended once. The control is updated outside the locks.
		/// </summary>
		private void UpdateRTF()
		{
			string s = "";
			bool clearRtf = false;

			// Reads and resets the flag in one locked step, so a clear request is consumed exactly
			// once.
			lock (m_ClearRtfLock)
			{
				if (m_ClearRtf)
				{
					clearRtf = true;
					m_ClearRtf = false;
				}
			}

			// Copies the pending text and resets it to empty, so the next call appends only text
			// added after this point.
			lock (m_ToWriteToRtf)
			{
				s = string.Copy(m_ToWriteToRtf);
				m_ToWriteToRtf = "";
			}

			try
			{
				// Unhooks the edit events so that changing the control from code does not run
				// user-edit handlers; finally rehooks them even if the control throws.
				UnhookAllUserEditEvents();

				if (clearRtf)
					rtfProgress.Text = "";

				if (!string.IsNullOrEmpty(s))
				{
					rtfProgress.AppendText(s);
					rtfProgress.SelectionStart = rtfProgress.Text.Length;		//Place text cursor on the last character
					rtfProgress.ScrollToCaret();								//Make sure the last line is displayed
				}
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Runs when the worker ends. If no cancel was requested, the capture counts as finished:
		/// its LastFinishedRun is stamped, the queue advances and the next capture launches.
		/// Otherwise the requested Paused or Stopped state is applied. In both cases the queue is
		/// saved, the cancel request is reset and the lists and buttons are refreshed.
		/// </summary>
		private void bgwCapture_RunWorkerCompleted(object sender, System.ComponentModel.RunWorkerCompletedEventArgs e)
		{
			// Flushes any remaining log text before the status label and lists change.
			UpdateRTF();

			try
			{
				UnhookAllUserEditEvents();

				if (m_CancelRequestedType == Queue.State.Running)
				{
					labelCaptureProgress.Text = "Capture finished.";

					try {
						// Loads the save file lazily if it has not been loaded yet.
						if (m_SaveFile == null)
							m_SaveFile = SaveFile.Load();

						if(m_SaveFile != null && m_SaveFile.Captures != null && m_Queue != null && m_Queue.CaptureQueue.Count > 0)
						{
							//Get the time stamp
							int index = m_SaveFile.Captures.FindIndex(d => d.ID == m_Queue.CaptureQueue[0].ID);
							if(index >= 0)
							{
								DateTime t = DateTime.Now;

								m_SaveFile.Captures[index].LastFinishedRun = t;
								// The 1970-01-01 value is this file's "unset" date;
								// UpdateListViewItemText shows "Never" for years up to 1970.
								m_SaveFile.Captures[index].SchedulePostponeToTime =  new DateTime(1970, 1, 1);
								SaveFile.Save(m_SaveFile);
							}
						}
					}
					catch {}

					// The queue advances even if stamping the time failed, because errors above
					// are swallowed by the empty catch.
					m_Queue.AdvanceQueue();
					// Chains captures: each completion launches the next queued one until the
					// queue is empty, and then the state becomes Stopped.
					if (m_Queue.IsAnyQueued())
						LaunchCapture();
					else
						m_Queue.CurrentState = Queue.State.Stopped;
				}
				else
				{
					//If cancel requested
					m_Queue.CurrentState = m_CancelRequestedType;
					// Pausing keeps the head in the queue and stores the worker's result as
					// ResumeInfo. The 'as' cast yields null if the result is not a ResumeInfo, in
					// which case LaunchCapture passes no resume data.
					if (m_CancelRequestedType == Queue.State.Paused)
					{
						labelCaptureProgress.Text = "Capture paused.";
						m_Queue.ResumeInfo = e.Result as ResumeInfo;
					}
					// Stopping drops the head. The next capture is launched unless this stop came
					// from cancelling a paused capture, in which case the queue is left idle.
					if (m_CancelRequestedType == Queue.State.Stopped)
					{
						labelCaptureProgress.Text = "Capture cancelled.";
						m_Queue.AdvanceQueue();
						if (m_Queue.IsAnyQueued() && !m_CancellingFromPause)
							LaunchCapture();
					}
				}


				// The queue is persisted after every completion, whichever branch ran.
				Queue.Save(m_Queue);

				// Resets to Running, meaning no cancel is pending; both button-state methods read
				// this value to decide whether a pause or stop is in progress.
				m_CancelRequestedType = Queue.State.Running;

				RefreshListViewRows();
				SetCaptureButtonStates();
				SetQueueButtonStates();
			}
			catch (Exception ex)
			{
				// On any unexpected error the progress box is replaced by an error message and the
				// queue is forced to Stopped so that no further launch is chained.
				rtfProgress.Text = "An error occurred. Please restart the VistaNET Client. "
					+ Environment.NewLine + Environment.NewLine
					+ "Details: " + ex.Message;
				if (m_Queue != null)
					m_Queue.CurrentState = Queue.State.Stopped;
			}
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// UserState, when present, is a (done, total) pair. Example: (3, 10) sets Maximum 10 and
		/// Value 3 with "3 of 10 units captured."; (10, 10) fills the bar. Any other UserState
		/// resets the bar to 0 of 100.
		/// </summary>
		private void bgwCapture_ProgressChanged(object sender, System.ComponentModel.ProgressChangedEventArgs e)
		{
			UpdateRTF();

			try
			{
				UnhookAllUserEditEvents();

				Tuple<int, int> progressData = e.UserState as Tuple<int, int>;
				if (progressData != null)
				{
					// When done equals total, Maximum is not updated, so the bar fills to whatever
					// maximum was set earlier.
					if (progressData.Item1 == progressData.Item2)
					{
						progressBarCapture.Value = progressBarCapture.Maximum;
						labelCaptureProgress.Text = "Capture finished.";
					}
					else
					{
						// Setting Value outside Minimum..Maximum throws, which the empty catch
						// swallows; an example is done greater than total, such as (5, 3).
						progressBarCapture.Minimum = 0;
						progressBarCapture.Maximum = progressData.Item2;
						progressBarCapture.Value = progressData.Item1;
						labelCaptureProgress.Text = progressData.Item1.ToString() + " of " +
							progressData.Item2.ToString() + " units captured.";
					}
				}
				else
				{
					progressBarCapture.Minimum = 0;
					progressBarCapture.Maximum = 100;
					progressBarCapture.Value = 0;
					labelCaptureProgress.Text = "Capture in progress... ";
				}
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		#endregion

		#region Capture List

		/// <summary>
		/// Removing a handler that is not attached does nothing, so this is safe to call
		/// repeatedly.
		/// </summary>
		void UnhookCapturesUserEditEvents()
		{
			listViewCaptures.SelectedIndexChanged -= new EventHandler(CapturesListSelectionChanged);
		}

		void HookCapturesUserEditEvents()
		{
			// Unhooks first so that repeated hook calls never register the handler twice.
			UnhookCapturesUserEditEvents();
			listViewCaptures.SelectedIndexChanged += new EventHandler(CapturesListSelectionChanged);
		}

		/// <summary>
		/// Delete, clone, properties and schedule need a selection that maps to an entry in
		/// m_SaveFile.Captures; New is always enabled.
		/// </summary>
		private void SetCapturesTabButtonStates()
		{
			int selectedIndex = -1;
			if (listViewCaptures.SelectedIndices.Count > 0)
			{
				selectedIndex = listViewCaptures.SelectedIndices[0];
			}

			buttonNew.Enabled = true;
			buttonDelete.Enabled = buttonClone.Enabled = buttonProperties.Enabled = buttonSchedule.Enabled = (selectedIndex >= 0 && selectedIndex < m_SaveFile.Captures.Count);
		}

		private void SaveFullList()
		{
			// Skips saving when no save file or no capture list has been loaded.
			if (m_SaveFile == null || m_SaveFile.Captures == null)
				return;

			SaveFile.Save(m_SaveFile);
		}

		private ListViewItem CreateListViewItem(int captureIndex)
		{
			ListViewItem lvi = new ListViewItem();
			UpdateListViewItemText(captureIndex, lvi);

			return lvi;
		}

		/// <summary>
		/// Reconciles the ListView with m_SaveFile.Captures in place: existing rows are updated,
		/// missing rows appended and extra rows trimmed from the end, keeping rows index-aligned
		/// with captures. Example: with 5 rows and 3 captures, rows 0–2 are updated and rows 3–4
		/// removed, and a selection on row 4 is not restored.
		/// </summary>
		private void RefreshListViewRows()
		{
			//Save the current index
			int selectedIndex = -1;
			if (listViewCaptures.SelectedIndices.Count > 0)
			{
				selectedIndex = listViewCaptures.SelectedIndices[0];
			}

			//Update all items
			if (m_SaveFile != null && m_SaveFile.Captures != null)
			{
				for (int index = 0; index < m_SaveFile.Captures.Count; index++)
				{
					if (listViewCaptures.Items.Count > index)
					{
						UpdateListViewItemText(index);
					}
					else
					{
						listViewCaptures.Items.Add(CreateListViewItem(index));
					}
				}
				while (listViewCaptures.Items.Count > m_SaveFile.Captures.Count)
				{
					listViewCaptures.Items.RemoveAt(listViewCaptures.Items.Count - 1);
				}
			}

			//Restore the selected index
			if (selectedIndex >= 0 && selectedIndex < listViewCaptures.Items.Count)
				listViewCaptures.Items[selectedIndex].Selected = true;
		}

		/// <summary>
		/// Fills one row from the capture at the same index. When no item is passed, it updates the
		/// existing row at that index, and returns if no such row exists.
		/// </summary>
		private void UpdateListViewItemText(int captureIndex, ListViewItem lvi = null)
		{
			if (captureIndex < 0 || captureIndex > m_SaveFile.Captures.Count)
				return;

			if (lvi == null)
			{
				if (captureIndex >= listViewCaptures.Items.Count)
					return;
				lvi = listViewCaptures.Items[captureIndex];
			}

			Definition currentCapture = m_SaveFile.Captures[captureIndex];

			// Pads sub-items up to the number of CaptureFields names, so indexing sub-items by
			// enum value below finds a slot.
			while (lvi.SubItems.Count < Enum.GetNames(typeof(CaptureFields)).Length)
			{
				lvi.SubItems.Add("");
			}

			lvi.SubItems[(int)CaptureFields.Name].Text = currentCapture.Name;
			lvi.SubItems[(int)CaptureFields.ScheduleSummary].Text = currentCapture.Scheduled ?
				currentCapture.Schedule.ToString() : "";
			// Years up to 1970 match the unset sentinel and display "Never".
			lvi.SubItems[(int)CaptureFields.LastCapture].Text =
				currentCapture.LastFinishedRun.Year <= 1970 ? "Never" : currentCapture.LastFinishedRun.ToShortDateString();
		}

		/// <summary>
		/// Compares names ignoring case and surrounding spaces, and numbering starts at 2. Example:
		/// with "New Capture" and "new capture (2)" already taken, "New Capture" yields "New
		/// Capture (3)".
		/// </summary>
		private string UniqueName(IEnumerable<string> TakenNames, string NewName)
		{
			string s = NewName;

			int index = 1;
			while(TakenNames.Any<string>(n => n.ToLower().Trim() == s.ToLower().Trim()))
			{
				index++;
				s = NewName + " (" + index.ToString() + ")";
			}

			return s;
		}

		#endregion

		#region Capture List Operations

		/// <summary>
		/// Asks for confirmation; on OK it removes the capture, saves, and refreshes rows and
		/// buttons. Cancel changes nothing.
		/// </summary>
		private void CaptureListDelete(int pos)
		{
			if (pos < 0 || pos >= m_SaveFile.Captures.Count)
				return;

			if (MessageBox.Show("Are you sure you want to delete this capture?", "", MessageBoxButtons.OKCancel) == DialogResult.OK)
			{
				m_SaveFile.Captures.RemoveAt(pos);

				SaveFile.Save(m_SaveFile);

				RefreshListViewRows();
				SetButtonStates();
			}
		}

		private void CaptureListClone(int pos)
		{
			if (pos < 0 || pos >= m_SaveFile.Captures.Count)
				return;

			// Builds the clone with the copy constructor, then resets its run history, cutoff and
			// ID below before appending it at the end.
			Definition newCapture = new Definition(m_SaveFile.Captures[pos]);

			newCapture.LastFinishedRun = new DateTime(1970, 1, 1);	//Back to epoch to avoid miscounting modification epochs
			newCapture.ScheduleCutoffTime = DateTime.Now;			//Set the epoch right now to avoid people accidentally filling up the queue with scheduled clones
			newCapture.GenerateNewID();								//Need a new ID to get added to the queue, or it'll be considered part of the same run

			// Example: cloning "Daily" while "Daily" exists names the clone "Daily (2)".
			newCapture.Name = UniqueName(m_SaveFile.Captures.Select(c => c.Name), newCapture.Name);

			m_SaveFile.Captures.Add(newCapture);

			SaveFile.Save(m_SaveFile);

			RefreshListViewRows();
			SetButtonStates();
		}

		/// <summary>
		/// Opens the config dialog on the stored capture. On OK, the entry is replaced by a new
		/// Definition built from the dialog's result and then saved. Rows and buttons are refreshed
		/// whether or not OK was chosen.
		/// </summary>
		private void CaptureListProperties(int pos)
		{
			if (pos < 0 || pos >= m_SaveFile.Captures.Count)
				return;

			//Config dialog
			UnitDataCaptureConfigForm configDialog = new UnitDataCaptureConfigForm();
			configDialog.SelectedCapture = m_SaveFile.Captures[pos];
			int excessivelyHighAddresses = 0;
			// GetAllNodes counts addresses above the licence through the ref argument; any
			// positive count turns on the licence warning. RemoveUnlicenced then filters the node
			// list shown in the dialog.
			List<Network> Nodes = Utility.GetAllNodes(m_H7System, m_LicenceCount, ref excessivelyHighAddresses);
			configDialog.Networks = Utility.RemoveUnlicenced(Nodes);
			configDialog.ShowLicenceWarning = excessivelyHighAddresses > 0;
			configDialog.StartPosition = FormStartPosition.CenterParent;
			if (configDialog.ShowDialog() == DialogResult.OK)
			{
				m_SaveFile.Captures[pos] = new Definition(configDialog.SelectedCapture);

				SaveFile.Save(m_SaveFile);
			}

			RefreshListViewRows();
			SetButtonStates();
		}

		private void CaptureListScheduling(int pos)
		{
			if (pos < 0 || pos >= m_SaveFile.Captures.Count)
				return;

			Definition editedCapture = m_SaveFile.Captures[pos];
			// The dialog receives a new Schedule built from the stored one, so cancelling leaves
			// the stored schedule as it was.
			UnitDataCaptureScheduleForm scheduleDialog = new UnitDataCaptureScheduleForm(editedCapture.Name, editedCapture.Scheduled, new Schedule(editedCapture.Schedule));
			scheduleDialog.StartPosition = FormStartPosition.CenterParent;
			if (scheduleDialog.ShowDialog() == DialogResult.OK)
			{
				// On OK, the cutoff is set to now and the postpone time is cleared, the same
				// values that new and cloned captures get.
				m_SaveFile.Captures[pos].ScheduleCutoffTime = DateTime.Now;
				m_SaveFile.Captures[pos].SchedulePostponeToTime = new DateTime(1970, 1, 1);

				m_SaveFile.Captures[pos].Scheduled = scheduleDialog.CaptureEnabled;
				// The schedule is replaced only when enabled; disabling keeps the previous
				// schedule stored but sets Scheduled false, so the summary column shows blank.
				if (scheduleDialog.CaptureEnabled)
					m_SaveFile.Captures[pos].Schedule = scheduleDialog.CaptureSelectedSchedule;

				SaveFile.Save(m_SaveFile);

				if(scheduleDialog.CaptureEnabled)
					MessageBox.Show("Scheduled captures will only be executed if the VistaNET Client is running at the specified time." +
						Environment.NewLine + Environment.NewLine + "If the VistaNET Client is not running, the scheduled capture will be executed the next time the client is opened.",
						"Scheduling warning");
			}

			RefreshListViewRows();
			SetButtonStates();
		}

		#endregion

		#region Capture List Events

		private void CapturesListSelectionChanged(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();
				// A selection change only affects the capture tab's buttons.
				SetCapturesTabButtonStates();
			}
			finally
			{
				HookAllUserEditEvents();
			}
		}

		private void listViewCaptures_MouseClick(object sender, MouseEventArgs e) {
			// Shows the menu only when the right-click lands inside the focused item's bounds, so
			// clicks on empty space do not open it.
			if (e.Button == MouseButtons.Right && listViewCaptures.FocusedItem != null)
			{
				if (listViewCaptures.FocusedItem.Bounds.Contains(e.Location))
				{
					contextMenuCaptures.Show(Cursor.Position);
				}
			}
		}

		/// <summary>
		/// Creates a capture through the config dialog after SanityCheck. On OK, the result is
		/// added with scheduling off, a fresh schedule, a cutoff of now and the postpone sentinel,
		/// then saved. Cancel adds nothing, and any exception is swallowed.
		/// </summary>
		private void buttonNew_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				Definition newCapture = new Definition();

                newCapture.Name = UniqueName(m_SaveFile.Captures.Select(c => c.Name), "New Capture");

				UnitDataCaptureConfigForm configDialog = new UnitDataCaptureConfigForm();
				configDialog.SelectedCapture = newCapture;
				int excessivelyHighAddresses = 0;
				List<Network> Nodes = Utility.GetAllNodes(m_H7System, m_LicenceCount, ref excessivelyHighAddresses);
				configDialog.Networks = Utility.RemoveUnlicenced(Nodes);
				configDialog.ShowLicenceWarning = excessivelyHighAddresses > 0;
				configDialog.StartPosition = FormStartPosition.CenterParent;
				if (configDialog.ShowDialog() == DialogResult.OK)
				{
					newCapture = configDialog.SelectedCapture;

					newCapture.Scheduled = false;
					newCapture.Schedule = new Schedule();
					DateTime now = DateTime.Now;
					// Truncates to the minute; for example, 14:37:52 becomes 14:37:00.
					newCapture.Schedule.Time = new DateTime(now.Year, now.Month, now.Day, now.Hour, now.Minute, 0);
					newCapture.ScheduleCutoffTime = now;
                    newCapture.SchedulePostponeToTime = new DateTime(1970, 1, 1);

					m_SaveFile.Captures.Add(newCapture);

					SaveFile.Save(m_SaveFile);
				}

				RefreshListViewRows();
				SetButtonStates();
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Like the other list buttons, this acts on the first selected index. An early return
		/// still runs the finally block, so events are always rehooked.
		/// </summary>
		private void buttonDelete_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.SelectedIndices.Count == 0)
					return;

				CaptureListDelete(listViewCaptures.SelectedIndices[0]);	//enforce single-selection in the designer
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Clones the first selected capture, using the same guard pattern as Delete.
		/// </summary>
		private void buttonClone_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.SelectedIndices.Count == 0)
					return;

				CaptureListClone(listViewCaptures.SelectedIndices[0]);	//enforce single-selection in the designer
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Opens properties for the first selected capture, using the same guard pattern.
		/// </summary>
		private void buttonProperties_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.SelectedIndices.Count == 0)
					return;

				CaptureListProperties(listViewCaptures.SelectedIndices[0]);	//enforce single-selection in the designer
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Opens scheduling for the first selected capture, using the same guard pattern.
		/// </summary>
		private void buttonSchedule_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.SelectedIndices.Count == 0)
					return;

				CaptureListScheduling(listViewCaptures.SelectedIndices[0]);	//enforce single-selection in the designer
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		private void buttonClose_Click(object sender, EventArgs e)
		{
			Close();
		}

		/// <summary>
		/// Setting e.Cancel stops the menu from showing unless the focused row maps to a capture
		/// and the queue is loaded.
		/// </summary>
		private void contextMenuCaptures_Opening(object sender, System.ComponentModel.CancelEventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				int focusIndex = -1;

				if (listViewCaptures.FocusedItem != null)
					focusIndex = listViewCaptures.FocusedItem.Index;

				if (m_SaveFile != null && m_SaveFile.Captures != null && m_Queue != null && m_Queue.CaptureQueue != null &&
					focusIndex >= 0 && focusIndex < m_SaveFile.Captures.Count)
				{
					Definition currentCapture = m_SaveFile.Captures[focusIndex];
					// Disables sending when a capture with the same ID is already queued, and
					// labels the item "Run" while nothing is queued.
					menuItemSendToQueue.Enabled = !m_Queue.IsQueued(currentCapture.ID);
					menuItemSendToQueue.Text = m_Queue.IsAnyQueued() ? "Send to Queue" : "Run";
				}
				else
				{
					e.Cancel = true;
				}
			}
			catch{}
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// Queues a copy, so later edits in the capture list do not change the queued entry. The
		/// flag passed to AddToQueue is false only while the queue is paused.
		/// </summary>
		private void menuItemSendToQueue_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.FocusedItem == null)
					return;

				int focusIndex = listViewCaptures.FocusedItem.Index;

				if (m_SaveFile != null && m_SaveFile.Captures != null && m_Queue != null && m_Queue.CaptureQueue != null &&
					focusIndex >= 0 && focusIndex < m_SaveFile.Captures.Count)
				{
					//Make a copy of the selected capture and add it to the queue
					Definition capture = new Definition(m_SaveFile.Captures[focusIndex]);
					AddToQueue(capture, m_Queue.CurrentState != Queue.State.Paused);

					//Switch to the queue tab
					tabControl1.SelectedTab = tabPageQueue;
				}
			}
			catch{}
			finally
			{
				HookAllUserEditEvents();
			}
		}

		/// <summary>
		/// The context menu items act on the focused item, unlike the buttons, which use the first
		/// selected index.
		/// </summary>
		private void deleteToolStripMenuItem_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.FocusedItem == null)
					return;

				CaptureListDelete(listViewCaptures.FocusedItem.Index);
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		private void cloneToolStripMenuItem_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.FocusedItem == null)
					return;

				CaptureListClone(listViewCaptures.FocusedItem.Index);
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		private void propertiesToolStripMenuItem_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.FocusedItem == null)
					return;

				CaptureListProperties(listViewCaptures.FocusedItem.Index);
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}

		private void schedulingToolStripMenuItem_Click(object sender, EventArgs e)
		{
			try
			{
				UnhookAllUserEditEvents();

				if (!SanityCheck())
					return;

				if (listViewCaptures.FocusedItem == null)
					return;

				CaptureListScheduling(listViewCaptures.FocusedItem.Index);
			}
			catch { }
			finally
			{
				HookAllUserEditEvents();
			}
		}


		#endregion
		
		#region Queue List
		
		/// <summary>
		/// The queue list uses the same unhook-then-hook pairing as the capture list.
		/// </summary>
		void UnhookQueueUserEditEvents()
		{
			listViewQueue.SelectedIndexChanged -= new EventHandler(QueueListSelectionChanged);
		}

		void HookQueueUserEditEvents()
		{
			UnhookQueueUserEditEvents();
			listViewQueue.SelectedIndexChanged += new EventHandler(QueueListSelectionChanged);
		}
		
		/// <summary>
		/// Does nothing and returns false when the worker is busy, no queue is loaded, or nothing
		/// is queued. The state argument becomes the pending cancel type: Stopped makes the
		/// completion handler treat this run as cancelled. The worker gets a tuple of a copy of the
		/// head and a copy of any resume data.
		/// </summary>
		private bool LaunchCapture(Queue.State state = Queue.State.Running)
		{
			if (bgwCapture.IsBusy || m_Queue == null || !m_Queue.IsAnyQueued())
				return false;

			try
			{
				// True only when a paused queue is launched with Stopped, as QueueListRemove does;
				// it stops the completion handler from chaining the next capture.
				m_CancellingFromPause = (m_Queue.CurrentState == Queue.State.Paused && state == Queue.State.Stopped);
				m_Queue.CurrentState = Queue.State.Running;
				m_CancelRequestedType = state;

				ResumeInfo ri = null;
				if(m_Queue.ResumeInfo != null)
				{
					//Send a copy to prevent race conditions from accidental modification
					ri = new ResumeInfo(m_Queue.ResumeInfo);
				}

				Definition c = new Definition(m_Queue.CaptureQueue[0]);	//Make a copy in case we need to cancel when datachanges are active
				bgwCapture.RunWorkerAsync(Tuple.Create(c, ri));
				SetCaptureButtonStates();
				SetQueueButtonStates();
			}
			catch
			{
				// If copying or starting the worker throws, the queue is forced to Stopped and
				// false is returned.
				m_Queue.CurrentState = Queue.State.Stopped;
				SetCaptureButtonStates();
				SetQueueButtonStates();
				return false;
			}
			return true;
		}

		/// <summary>
		/// Syncs queue rows in place, like RefreshListViewRows. Only the head can show Running or
		/// Paused, and it shows Pending when stopped. Up needs index 2 or more because row 1 may
		/// not pass the head; down needs 1..Count-2. Example: with 4 entries, up is enabled for
		/// rows 2–3 and down for rows 1–2.
		/// </summary>
		private void SetQueueButtonStates()
		{
			//Save the current index
			int selectedIndex = listViewQueue.SelectedIndices.Count > 0 ? listViewQueue.SelectedIndices[0] : -1;

			//Update all items
			for (int index = 0; index < m_Queue.CaptureQueue.Count; index++)
			{
				string status = "Pending";
				if (index == 0)
				{
					if (m_Queue.CurrentState == Queue.State.Running)
						status = "Running...";
					if (m_Queue.CurrentState == Queue.State.Paused)
						status = "Paused";
				}

				string name = m_Queue.CaptureQueue[index].Name;

				if (listViewQueue.Items.Count < index + 1)
				{
					ListViewItem lvi = new ListViewItem(name);
					lvi.SubItems.Add(status);

					listViewQueue.Items.Add(lvi);
				}
				else
				{
					ListViewItem lvi = listViewQueue.Items[index];

					while (lvi.SubItems.Count < 2)
					{
						lvi.SubItems.Add("");
					}

					lvi.SubItems[0].Text = name;
					lvi.SubItems[1].Text = status;
				}
			}
			while (listViewQueue.Items.Count > m_Queue.CaptureQueue.Count)
			{
				listViewQueue.Items.RemoveAt(listViewQueue.Items.Count - 1);
			}

			//Restore the selected index
			if (selectedIndex >= 0 && selectedIndex <= listViewQueue.Items.Count - 1)
				listViewQueue.Items[selectedIndex].Selected = true;

			//Update button states
			selectedIndex = listViewQueue.SelectedIndices.Count > 0 ? listViewQueue.SelectedIndices[0] : -1;

			//Remove button
			buttonQueueRemove.Enabled = (selectedIndex >= 0 && m_CancelRequestedType == Queue.State.Running);

			//Move up
			buttonQueueUp.Enabled = (selectedIndex >= 2);

			//Move down
			buttonQueueDown.Enabled = (selectedIndex >= 1 && selectedIndex <= m_Queue.CaptureQueue.Count - 2);
		}

		#endregion

		#region UCF feature

		/// <summary>
		/// With an empty queue the form is idle and can close. Otherwise the buttons follow the
		/// queue state. A pending pause or stop while the worker is busy overrides them with
		/// "Pausing..." or "Stopping..." and disables all three. The window caption gets " - " plus
		/// the status when there is one.
		/// </summary>
		private void SetCaptureButtonStates()
		{
			string statusString = "";

			if (!m_Queue.IsAnyQueued())
			{
				labelCaptureProgress.Text = "No capture running";
				buttonClose.Enabled = true;
				buttonResumePause.Enabled = false;
				buttonCheckFolder.Enabled = true;
			}
			else
			{
				switch (m_Queue.CurrentState)
				{
					case Queue.State.Stopped:
						buttonClose.Enabled = true;
						buttonCheckFolder.Enabled = true;
						// This branch runs only when something is queued, so the result here is
						// true.
						buttonResumePause.Enabled = m_Queue.IsAnyQueued();
						buttonResumePause.Text = "   Start Capture";
						buttonResumePause.ImageKey = imageKeyPlay;
						labelCaptureProgress.Text = "No capture running.";
						statusString = "Stopped";
						break;
					case Queue.State.Paused:
						buttonClose.Enabled = true;
						buttonCheckFolder.Enabled = false;
						buttonResumePause.Enabled = true;
						buttonResumePause.Text = "   Resume Capture";
						buttonResumePause.ImageKey = imageKeyPlay;
						labelCaptureProgress.Text = "Capture paused.";
						statusString = "Paused";
						break;
					case Queue.State.Running:
						buttonClose.Enabled = false;
						buttonCheckFolder.Enabled = false;
						buttonResumePause.Enabled = true;
						buttonResumePause.Text = "   Pause Capture";
						buttonResumePause.ImageKey = imageKeyPause;
						statusString = "Running";
						break;
				}

				// Both checks are needed, because a cancel request only matters while the worker
				// is still running.
				if (m_CancelRequestedType != Queue.State.Running && bgwCapture.IsBusy)	//Cancel requested by user
				{
					statusString = labelCaptureProgress.Text = (m_CancelRequestedType == Queue.State.Paused ? "Pausing..." : "Stopping...");
					buttonClose.Enabled = false;
					buttonCheckFolder.Enabled = false;
					buttonResumePause.Enabled = false;
				}


			}

			Text = (m_DefaultCaption == null ? "Unit and Traffic Data Capturing" : m_DefaultCaption) + (string.IsNullOrWhiteSpace(statusString) ? "" : " - " + statusString);

		}

		/// <summary>
		/// The lower bound is 0 here, while the Up button itself needs index 2 or more.
		/// </summary>
		private void QueueListMoveUp(int pos)
		{
			if (pos < 0 || pos >= m_Queue.CaptureQueue.Count)
				return;

			m_Queue.MoveUp(m_Queue.CaptureQueue[pos].ID);

			SetQueueButtonStates();
		}

		/// <summary>
		/// Rejects position 0, so the head is never moved down.
		/// </summary>
		private void QueueListMoveDown(int pos)
		{
			if (pos < 1 || pos >= m_Queue.CaptureQueue.Count)
				return;

			m_Queue.MoveDown(m_Queue.CaptureQueue[pos].ID);

			SetQueueButtonStates();
		}

		/// <summary>
		/// Removing the head while the queue is not stopped needs confirmation and has three paths.
		/// A busy worker gets a stop request and CancelAsync, and completion advances the queue. A
		/// paused queue relaunches with Stopped so that completion takes the stop branch. Otherwise
		/// the queue advances directly. Any other entry is removed by ID without a prompt.
		/// </summary>
		private void QueueListRemove(int pos)
		{
			if (pos < 0 || pos >= m_Queue.CaptureQueue.Count)
				return;

			if (pos == 0 && m_Queue.CurrentState != Queue.State.Stopped)
			{
				if(MessageBox.Show("Are you sure you want to cancel the running capture?", "Cancel capture", MessageBoxButtons.YesNo) == DialogResult.Yes)
				{
					if (bgwCapture.IsBusy)
					{
						m_CancelRequestedType = Queue.State.Stopped;
						bgwCapture.CancelAsync();
					}
					else if (m_Queue.CurrentState == Queue.State.Paused)
						LaunchCapture(Queue.State.Stopped);
					else
						m_Queue.AdvanceQueue();

					Queue.Save(m_Queue);
					SetCaptureButtonStates();
					SetQueueButtonStates();
				}
			}
			else
			{
				m_Queue.RemoveCapture(m_Queue.CaptureQueue[pos].ID);

				SetCaptureButtonStates();
				SetQueueButtonStates();
			}
		}

		#endregion

		/// <summary>
		/// Refreshes the queue rows first, then the capture state and caption, then the capture tab
		/// buttons.
		/// </summary>
		void SetButtonStates()
		{
			SetQueueButtonStates();
			SetCaptureButtonStates();
			SetCapturesTabButtonStates();
		}

		/// <summary>
		/// The capture-list action handlers return early unless both m_H7System and m_Queue are
		/// loaded; m_SaveFile is not checked here.
		/// </summary>
		bool SanityCheck()
		{
			if (m_H7System == null)
				return false;

			if (m_Queue == null)
				return false;

			return true;
		}
	}
}
