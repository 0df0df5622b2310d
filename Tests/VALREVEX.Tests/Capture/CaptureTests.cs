using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using System.Xml.Linq;
using VALREVEX.Tests.Client;
using VALREVEX.UnitCapture;
using VALREVEX.Service.Extensions;
using Xunit;
using static VALREVEX.Tests.Capture.CaptureUi;

namespace VALREVEX.Tests.Capture
{
	/// <summary>
	/// Unit data capture on the service stand-in, behind the licence check (the client's COM.Server as
	/// CEntry creates it after the check); the stand-in's Traffic Analyzer licence count is set by each
	/// test in its own stand-in state.
	/// </summary>
	[Collection("Client UI")]
	public class CaptureTests
	{
		const string Ring1 = "SONET network/Ring 1";

		[Fact]
		public void Queue_MovesUpAndDown_AndRunsEachCaptureIntoTheOutputFolderWithItsLog()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var form = new UnitDataCaptureForm(server);
					form.Show();
					var a = NewCapture(server, "A", Definition.DataToSaveType.Both, "R1N1", "R1N2");
					var b = NewCapture(server, "B", Definition.DataToSaveType.UCFOnly, "R1N1");
					var c = NewCapture(server, "C", Definition.DataToSaveType.TrafficAnalystOnly, "R1N2");
					form.AddToQueue(a);
					form.AddToQueue(b);
					form.AddToQueue(c);
					var queue = QueueOf(form);
					var list = OptionsUi.Get<ListView>(form, "listViewQueue");
					form.ShowQueueTab();
					Application.DoEvents();

					list.Items[2].Selected = true;
					Click(form, "buttonQueueUp_Click");
					Assert.Equal(new[] { "A", "C", "B" }, queue.CaptureQueue.Select(d => d.Name).ToArray());
					Assert.True(list.Items[1].Selected);
					list.Items[1].Selected = true;
					Click(form, "buttonQueueDown_Click");
					Assert.Equal(new[] { "A", "B", "C" }, queue.CaptureQueue.Select(d => d.Name).ToArray());

					Click(form, "buttonResumePause_Click");
					PumpUntilQueueDone(form);
					form.Close();

					// A and B: unit configuration files of the nodes, the latest under Current, each one under Archive.
					var current = Path.Combine(output, "Current", "SONET network", "Ring 1");
					var units1 = UnitFiles(server, "R1N1");
					var units2 = UnitFiles(server, "R1N2");
					Assert.Equal(units1, Files(Path.Combine(current, "R1N1")).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.Equal(units2, Files(Path.Combine(current, "R1N2")).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.Equal(units1.Length + units2.Length + units1.Length, Files(Path.Combine(output, "Archive")).Length);
					var vux = File.ReadAllLines(Path.Combine(current, "R1N1", "R1N1-GBE16.vux"));
					Assert.StartsWith("VUX 2 - VistaNET Unit Data Exchange File, version 2", vux[0]);
					Assert.Equal("1.1.4", vux[4]);
					Assert.Contains("PortSpeed", vux);

					// A and C: the traffic inventory of ring 1, one file per capture.
					var inventories = Files(Path.Combine(output, "Traffic Analyzer"), "*.xml");
					Assert.Equal(2, inventories.Length);
					Assert.All(inventories, f => Assert.Matches(@"^R1_Example Utilities_\d{4}_\d+_\d+_\d+_\d+_\d+\.xml$", Path.GetFileName(f)));

					// One log per capture, in the order run.
					var logs = Files(Path.Combine(output, "Capture Logs")).OrderBy(f => f).Select(File.ReadAllText).ToArray();
					Assert.Equal(3, logs.Length);
					Assert.Contains("* Capture name: A", logs[0]);
					Assert.Contains("* Capture name: B", logs[1]);
					Assert.Contains("* Capture name: C", logs[2]);
					Assert.Contains("* Successful units: " + (units1.Length + units2.Length), logs[0]);
					Assert.Contains("* Write Traffic Analyzer inventory files: No", logs[1]);
					Assert.Contains("* Write Unit Configuration files: No", logs[2]);
					Assert.Equal(Queue.State.Stopped, Queue.Load().CurrentState);
				}
			}));
		}

		[Fact]
		public void LoadError_IsShown_AndKeepsTheSavedQueue()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var queue = new Queue();
					queue.AddCapture(NewCapture(server, "Queued", Definition.DataToSaveType.UCFOnly, "R1N1"));
					Queue.Save(queue);
					// An empty capture entry in the save file makes the capture list fail to load.
					var file = SaveFile.Load();
					file.Captures.Add(null);
					SaveFile.Save(file);

					var form = new UnitDataCaptureForm(server);
					var asked = new System.Collections.Generic.List<string>();
					OptionsUi.Run(() => form.Show(), () => OptionsUi.AnswerMessage(DialogResult.OK, asked));
					form.Close();
					Assert.Contains("Error while loading Unit Capture", asked.Single());
					Assert.Equal(new[] { "Queued" }, Queue.Load().CaptureQueue.Select(d => d.Name).ToArray());
				}
			}));
		}

		[Fact]
		public void DefineCapture_NodesPickedInTheNodeForm_IsSavedAndReloaded()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var form = new UnitDataCaptureForm(server);
					form.Show();
					bool warned = true;
					OptionsUi.Run(() => Click(form, "buttonNew_Click"),
						OptionsUi.On<UnitDataCaptureConfigForm>(f =>
						{
							OptionsUi.Find<TextBox>(f, "textName").Text = "Ring 1 nightly";
							OptionsUi.Find<TextBox>(f, "textComments").Text = "both nodes";
							OptionsUi.Find<CheckBox>(f, "checkTA").Checked = false;
							OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonNodes"));
						}),
						OptionsUi.On<UnitDataCaptureNodeForm>(f =>
						{
							warned = OptionsUi.Find<Label>(f, "labelLicenceWarning").Visible;
							var tree = OptionsUi.Find<TreeView>(f, "TreeView");
							tree.Nodes.Cast<TreeNode>().SelectMany(n => n.Nodes.Cast<TreeNode>()).Single(r => r.Text == "Ring 1").Checked = true;
							OptionsUi.Close(f, DialogResult.OK);
						}),
						OptionsUi.On<UnitDataCaptureConfigForm>(f =>
						{
							Assert.Equal("2 nodes selected", OptionsUi.Find<Label>(f, "labelNodesSummary").Text);
							OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonOK"));
						}));
					form.Close();
					Assert.False(warned);

					var saved = Assert.Single(SaveFile.Load().Captures);
					Assert.Equal("Ring 1 nightly", saved.Name);
					Assert.Equal("both nodes", saved.Comments);
					Assert.Equal(Definition.DataToSaveType.UCFOnly, saved.DataToSave);
					Assert.False(saved.Scheduled);
					Assert.Equal(new[] { "R1N1", "R1N2" }, saved.EntityList.SelectMany(n => n.Rings).SelectMany(r => r.Nodes).Where(n => n.Checked).Select(n => n.DisplayName).ToArray());

					var reopened = new UnitDataCaptureForm(server);
					reopened.Show();
					var row = OptionsUi.Get<ListView>(reopened, "listViewCaptures").Items.Cast<ListViewItem>().Single();
					Assert.Equal(new[] { "Ring 1 nightly", "", "Never" }, row.SubItems.Cast<ListViewItem.ListViewSubItem>().Select(i => i.Text).ToArray());
					reopened.Close();
				}
			}));
		}

		[Fact]
		public void NodeForm_NamesARingAndANodeWithoutADisplayNameByTheirNumbers()
		{
			OptionsUi.OnUiThread(() =>
			{
				var ring = new Ring { Number = 3 };
				ring.Nodes.Add(new Node { Number = 5 });
				var network = new Network { Name = "SONET" };
				network.Rings.Add(ring);
				using (var form = new UnitDataCaptureNodeForm { Networks = new System.Collections.Generic.List<Network> { network } })
				{
					form.Show();
					var tree = OptionsUi.Find<TreeView>(form, "TreeView");
					Assert.Equal(new[] { "Node 5" }, Leaves(tree.Nodes).ToArray());
					Assert.Equal("Ring 3", tree.Nodes[0].Nodes[0].Text);
				}
			});
		}

		[Fact]
		public void CaptureOverMoreNodesThanLicensed_IsCutToTheLicensedOnes_WithTheWarning()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 1);
					var form = new UnitDataCaptureForm(server);
					form.Show();

					// The node picker lists the licenced node only, with the licence warning.
					string[] listed = null;
					bool warned = false;
					OptionsUi.Run(() => Click(form, "buttonNew_Click"),
						OptionsUi.On<UnitDataCaptureConfigForm>(f => OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonNodes"))),
						OptionsUi.On<UnitDataCaptureNodeForm>(f =>
						{
							warned = OptionsUi.Find<Label>(f, "labelLicenceWarning").Visible;
							listed = Leaves(OptionsUi.Find<TreeView>(f, "TreeView").Nodes).ToArray();
							OptionsUi.Close(f, DialogResult.Cancel);
						}),
						OptionsUi.On<UnitDataCaptureConfigForm>(f => OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonClose"))));
					Assert.True(warned);
					Assert.Equal(new[] { "R1N1" }, listed);

					// A capture that holds more nodes captures the licenced one and warns about the other.
					form.AddToQueue(NewCapture(server, "Ring 1", Definition.DataToSaveType.Both, "R1N1", "R1N2"), true);
					PumpUntilQueueDone(form);
					form.Close();
					var current = Path.Combine(output, "Current", "SONET network", "Ring 1");
					Assert.Equal(UnitFiles(server, "R1N1").Length, Files(Path.Combine(current, "R1N1")).Length);
					Assert.Empty(Files(Path.Combine(current, "R1N2")));
					Assert.Contains("[SONET network / Ring 1 / Node 2] This node is selected to capture but is not covered by a Traffic Analyzer licence.", Log(output));
					Assert.DoesNotContain("[SONET network / Ring 1 / Node 1] This node is selected", Log(output));
				}
			}));
		}

		[Fact]
		public void CaptureOnTheServicesOwnPassport_CapturesNoNode()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var server = OptionsUi.Connect(log))
				{
					var form = new UnitDataCaptureForm(server);
					form.Show();
					form.AddToQueue(NewCapture(server, "Ring 1", Definition.DataToSaveType.Both, "R1N1", "R1N2"), true);
					PumpUntilQueueDone(form);
					form.Close();
					Assert.Empty(Files(Path.Combine(output, "Current")));
					Assert.Contains("* Successful units: 0", Log(output));
				}
			}));
		}

		[Fact]
		public void Capture_PausesResumesWhereItStopped_AndCancels()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var form = new UnitDataCaptureForm(server);
					form.Show();
					var worker = OptionsUi.Get<System.ComponentModel.BackgroundWorker>(form, "bgwCapture");
					var queue = QueueOf(form);

					form.AddToQueue(NewCapture(server, "Both rings", Definition.DataToSaveType.Both, "R1N1", "R1N2", "R2N1", "R2N2", "R2N3"), true);
					Pump(() => Files(Path.Combine(output, "Traffic Analyzer"), "R1_*.xml").Length == 1);
					Click(form, "buttonResumePause_Click");
					Pump(() => !worker.IsBusy);
					Assert.Equal(Queue.State.Paused, queue.CurrentState);
					var saved = Queue.Load();
					Assert.Equal(Queue.State.Paused, saved.CurrentState);
					Assert.Equal(new[] { 1 }, saved.ResumeInfo.RingsComplete.Select(r => r.Ring).ToArray());
					Assert.Contains("**** User paused capture ****", Log(output));
					Assert.Single(Files(Path.Combine(output, "Traffic Analyzer"), "R1_*.xml"));
					Assert.Empty(Files(Path.Combine(output, "Traffic Analyzer"), "R2_*.xml"));

					Click(form, "buttonResumePause_Click");
					PumpUntilQueueDone(form);
					var log1 = Log(output);
					Assert.Single(Files(Path.Combine(output, "Capture Logs")));
					Assert.Contains("Resuming capture at", log1);
					Assert.Single(Files(Path.Combine(output, "Traffic Analyzer"), "R1_*.xml"));
					Assert.Single(Files(Path.Combine(output, "Traffic Analyzer"), "R2_*.xml"));
					Assert.NotEmpty(Files(Path.Combine(output, "Current", "SONET network", "Ring 2")));

					// Cancel: the running capture stops and leaves the queue; the next one runs.
					var archived = Files(Path.Combine(output, "Archive")).Length;
					form.AddToQueue(NewCapture(server, "Ring 2", Definition.DataToSaveType.UCFOnly, "R2N1"), true);
					form.AddToQueue(NewCapture(server, "Ring 1", Definition.DataToSaveType.UCFOnly, "R1N1"), false);
					Pump(() => Files(Path.Combine(output, "Archive")).Length > archived);
					var asked = new System.Collections.Generic.List<string>();
					OptionsUi.Run(() => Call(form, "QueueListRemove", 0), () => OptionsUi.AnswerMessage(DialogResult.Yes, asked));
					Assert.Contains("Are you sure you want to cancel the running capture?", asked.Single());
					PumpUntilQueueDone(form);
					form.Close();
					var logs = Files(Path.Combine(output, "Capture Logs")).OrderBy(f => f).Select(File.ReadAllText).ToArray();
					// (captures started within the same second share a log file)
					var after = string.Join("\n", logs.Skip(1));
					Assert.Contains("**** User cancelled capture ****", after);
					Assert.Contains("* Capture name: Ring 1", after.Substring(after.IndexOf("**** User cancelled capture ****")));
					Assert.Contains("* Successful units: " + UnitFiles(server, "R1N1").Length, after);
					Assert.Equal(UnitFiles(server, "R1N1"), Files(Path.Combine(output, "Current", "SONET network", "Ring 1", "R1N1")).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.Equal(Queue.State.Stopped, queue.CurrentState);
				}
			}));
		}

		[Fact]
		public void CapturesXml_IsReadByTheTrafficAnalysersLoader()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var path = Assert.Single(CaptureTrafficXml(server, output, "R1N1", "R1N2"));
					var rings = global::TrafficAnalyser.LoadManager.LoadInventory(path);
					var ring = Assert.Single(rings.Values);
					Assert.Equal(1u, ring.RingNumber);
					Assert.Equal(2, ring.NodesPerRing);
					var node = ring.Nodes[server.Root.Descendants().OfType<global::VALREVEX.Service.Data.INode>().Single(n => n.Name == "R1N1").ID()];
					var optic = server.Root.Descendants().OfType<global::VALREVEX.Service.Data.IUnit>().Single(u => u.Name == "R1N1-L");
					Assert.Contains(optic.ID(), node.Units.Keys);
				}
			}));
		}

		[Fact]
		public void CapturesXml_NamesEachNodesSyncUnits()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					// R1N2 holds a SYNC unit on each side; R2N1 none (its left voice units are no sync units).
					var nodes = CaptureTrafficXml(server, output, "R1N2", "R2N1").SelectMany(f => XDocument.Load(f).Descendants("Node"))
						.ToDictionary(n => (string)n.Attribute("ID"), n => (string)n.Attribute("LeftSyncID") + " " + (string)n.Attribute("RightSyncID"));
					var all = server.Root.Descendants().ToList();
					Func<string, ulong> unit = name => all.OfType<global::VALREVEX.Service.Data.IUnit>().Single(u => u.Name == name).ID();
					Func<string, string> node = name => all.OfType<global::VALREVEX.Service.Data.INode>().Single(n => n.Name == name).ID().ToString();
					Assert.Equal(unit("R1N2-SYNC-L") + " " + unit("R1N2-SYNC-R"), nodes[node("R1N2")]);
					Assert.Equal("0 0", nodes[node("R2N1")]);
				}
			}));
		}

		[Fact]
		public void FolderCheck_ArchivesObsoleteFiles_AndCapturesTheMissingUnits()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 2);
					var node1 = Path.Combine(output, "Current", "SONET network", "Ring 1", "R1N1");
					Directory.CreateDirectory(node1);
					foreach (var file in UnitFiles(server, "R1N1").Concat(new[] { "Gone.vux" }))
						File.WriteAllText(Path.Combine(node1, file), "VUX 2 - VistaNET Unit Data Exchange File, version 2 [timestamp=2026-01-02 03:04:05]\n");

					var form = new UnitDataCaptureForm(server);
					form.Show();
					OptionsUi.Run(() => Click(form, "buttonCheckFolder_Click"),
						OptionsUi.On<UnitDataCaptureFolderCheckForm>(f =>
						{
							OptionsUi.Find<CheckBox>(f, "checkScanNew").Checked = true;
							OptionsUi.Find<CheckBox>(f, "checkScanObsolete").Checked = true;
							RunPosted();
							OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonNext"));
						}),
						() =>
						{
							RunPosted();
							var f = OptionsUi.Open<UnitDataCaptureFolderCheckForm>();
							var next = OptionsUi.Find<Button>(f, "buttonNext");
							if (next.Text != "Finish")
								return false;
							Assert.True(OptionsUi.Find<CheckBox>(f, "checkRunCapture").Checked);
							OptionsUi.Click(next);
							return true;
						});
					PumpUntilQueueDone(form);
					form.Close();

					Assert.Equal(UnitFiles(server, "R1N1"), Files(node1).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.True(File.Exists(Path.Combine(output, "Archive", "SONET network", "Ring 1", "R1N1", "Gone_2026-01-02 03-04-05.vux")));
					Assert.Equal(UnitFiles(server, "R1N2"), Files(Path.Combine(output, "Current", "SONET network", "Ring 1", "R1N2")).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.Empty(Files(Path.Combine(output, "Current", "SONET network", "Ring 2")));
					Assert.Contains("* Capture name: Backup " + DateTime.Now.ToString("d-MMM-yyyy"), Log(output));
				}
			}));
		}

		[Fact]
		public void Schedule_IsDueAtItsLastTimeAfterTheCutoffAndTheLastRun()
		{
			var now = new DateTime(2026, 3, 10, 12, 0, 0);   // a Tuesday, the second of the month
			Func<Schedule.FrequencyType, int, int, int, int, bool> due = (frequency, hour, day, week, month) =>
				new Definition
				{
					Scheduled = true,
					ScheduleCutoffTime = now.AddHours(-20),
					Schedule = new Schedule { Frequency = frequency, Time = now.Date.AddHours(hour), DayOfWeek = day, WeekOfMonth = week, MonthOfYear = month }
				}.IsDue(now);

			Assert.True(due(Schedule.FrequencyType.Once, 11, 0, 0, 0));
			Assert.False(due(Schedule.FrequencyType.Once, 13, 0, 0, 0));
			Assert.True(due(Schedule.FrequencyType.Daily, 11, 0, 0, 0));
			Assert.False(due(Schedule.FrequencyType.Daily, 13, 0, 0, 0));        // yesterday 13:00 is before the cut-off (16:00)
			Assert.True(due(Schedule.FrequencyType.Weekly, 11, 2, 0, 0));
			Assert.False(due(Schedule.FrequencyType.Weekly, 11, 1, 0, 0));       // Monday
			Assert.True(due(Schedule.FrequencyType.Monthly, 11, 2, 1, 0));       // second Tuesday
			Assert.False(due(Schedule.FrequencyType.Monthly, 11, 2, 0, 0));      // first Tuesday: 3 March
			Assert.False(due(Schedule.FrequencyType.Monthly, 11, 2, 4, 0));      // last Tuesday: 31 March, 24 February
			Assert.True(due(Schedule.FrequencyType.Yearly, 11, 2, 1, 2));        // second Tuesday of March
			Assert.False(due(Schedule.FrequencyType.Yearly, 11, 2, 1, 3));       // of April

			var done = new Definition { Scheduled = true, ScheduleCutoffTime = now.AddDays(-1), LastFinishedRun = now.AddMinutes(-30),
				Schedule = new Schedule { Frequency = Schedule.FrequencyType.Daily, Time = now.Date.AddHours(11) } };
			Assert.False(done.IsDue(now));
			Assert.True(done.IsDue(now.AddDays(1)));
			done.Scheduled = false;
			Assert.False(done.IsDue(now.AddDays(1)));
		}

		[Fact]
		public void ScheduleDialog_UnschedulesAOneTimeCaptureWhoseTimeHasPassed()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var capture = NewCapture(server, "Once", Definition.DataToSaveType.UCFOnly, "R1N1");
					capture.Scheduled = true;
					capture.Schedule = new Schedule { Frequency = Schedule.FrequencyType.Once, Time = DateTime.Now.AddDays(-1) };
					var file = SaveFile.Load();
					file.Captures.Add(capture);
					SaveFile.Save(file);

					var form = new UnitDataCaptureForm(server);
					form.Show();
					OptionsUi.Get<ListView>(form, "listViewCaptures").Items[0].Selected = true;
					var asked = new System.Collections.Generic.List<string>();
					// A message box is answered, and the dialog it leaves open is then cancelled.
					using (new FormDriver().On<Form>(f =>
					{
						if (!FormDriver.IsMessageBox(f))
							return;
						asked.Add(FormDriver.MessageText(f));
						f.DialogResult = DialogResult.OK;
						var dialog = OptionsUi.Open<UnitDataCaptureScheduleForm>();
						dialog.BeginInvoke(new Action(() => OptionsUi.Close(dialog, DialogResult.Cancel)));
					}))
					{
						OptionsUi.Run(() => Click(form, "buttonSchedule_Click"),
							OptionsUi.On<UnitDataCaptureScheduleForm>(f =>
							{
								OptionsUi.Find<CheckBox>(f, "checkEnable").Checked = false;
								OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonOK"));
							}));
					}
					form.Close();
					Assert.Empty(asked);
					Assert.False(SaveFile.Load().Captures.Single().Scheduled);
				}
			}));
		}

		[Fact]
		public void ScheduledCapture_IsQueuedAndRunByTheMainWindowWhenDue_InItsCaptureWindow()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var service = OptionsUi.Connect(log))
				{
					var server = Licenced(service, 10);
					var capture = NewCapture(server, "Every day", Definition.DataToSaveType.UCFOnly, "R1N1");
					capture.Scheduled = true;
					capture.ScheduleCutoffTime = DateTime.Now.AddDays(-2);
					capture.Schedule = new Schedule { Frequency = Schedule.FrequencyType.Daily, Time = DateTime.Now.AddMinutes(-5) };
					var file = SaveFile.Load();
					file.Captures.Add(capture);
					SaveFile.Save(file);

					var main = new MainForm(server, null, () => new global::VALREVEX.Service.Data.COM.Monitor());
					OptionsUi.Get<ToolStripMenuItem>(main, "NetworkMenu").DropDownItems.Cast<ToolStripItem>()
						.Single(i => i.Text == "Save Unit Data to File...").PerformClick();
					var form = Application.OpenForms.OfType<UnitDataCaptureForm>().Last();
					main.QueueDueCaptures(DateTime.Now);
					Assert.Same(form, main.ShowUnitDataCapture());
					PumpUntilQueueDone(form);

					Assert.Equal(UnitFiles(server, "R1N1").Length, Files(Path.Combine(output, "Current", "SONET network", "Ring 1", "R1N1")).Length);
					var run = SaveFile.Load().Captures.Single();
					Assert.True(run.LastFinishedRun > DateTime.Now.AddMinutes(-1));
					Assert.False(run.IsDue(DateTime.Now));

					// Not due again until the next day's time.
					main.QueueDueCaptures(DateTime.Now);
					Assert.False(QueueOf(form).IsAnyQueued());
					form.Close();
					main.Close();
				}
			}));
		}

		static System.Collections.Generic.IEnumerable<string> Leaves(TreeNodeCollection nodes)
		{
			foreach (TreeNode n in nodes)
			{
				if (n.Nodes.Count == 0)
					yield return n.Text;
				foreach (var l in Leaves(n.Nodes))
					yield return l;
			}
		}
	}
}
