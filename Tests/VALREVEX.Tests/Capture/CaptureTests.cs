using System;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Tests.Client;
using VALREVEX.UnitCapture;
using Xunit;
using static VALREVEX.Tests.Capture.CaptureUi;

namespace VALREVEX.Tests.Capture
{
	/// <summary>
	/// Unit data capture on the service stand-in, behind the licence check (the client's COM.Server as
	/// CEntry creates it after the check); the stand-in's Traffic Analyzer licence count is set by each
	/// test in its own stand-in state.
	/// </summary>
	public class CaptureTests
	{
		const string Ring1 = "SONET network/Ring 1";

		[Fact]
		public void Queue_MovesUpAndDown_AndRunsEachCaptureIntoTheOutputFolderWithItsLog()
		{
			OptionsUi.OnUiThread(() => WithCaptureFiles(output =>
			{
				using (var log = new TextLogProvider(null))
				using (var server = OptionsUi.Connect(log))
				{
					SetTrafficLicences(10);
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

					File.WriteAllText("/tmp/cap-debug.txt",  string.Join("\n", Files(output)) + "\n" + Log(output) + "\nRTF " + OptionsUi.Get<RichTextBox>(form, "rtfProgress").Text);
					// A and B: unit configuration files of the nodes, the latest under Current, each one under Archive.
					var current = Path.Combine(output, "Current", "SONET network", "Ring 1");
					Assert.Equal(new[] { "R1N1-GBE16.vux", "R1N1-L.vux", "R1N1-R.vux", "R1N1-SERV.vux" },
						Files(Path.Combine(current, "R1N1")).Select(Path.GetFileName).OrderBy(f => f).ToArray());
					Assert.Equal(6, Files(Path.Combine(current, "R1N2")).Length);
					Assert.Equal(4 + 6 + 4, Files(Path.Combine(output, "Archive")).Length);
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
					Assert.Contains("* Successful units: 10", logs[0]);
					Assert.Contains("* Write Traffic Analyzer inventory files: No", logs[1]);
					Assert.Contains("* Write Unit Configuration files: No", logs[2]);
					Assert.Equal(Queue.State.Stopped, Queue.Load().CurrentState);
				}
			}));
		}
	}
}
