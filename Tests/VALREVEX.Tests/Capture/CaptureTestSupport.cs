// Support of the unit data capture tests (issue "Unit data capture"): the stand-in connection with a
// Traffic Analyzer licence count set in the test's own stand-in state, the capture files kept apart from
// the user's, and the capture window driven on its own UI thread.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Tests.Client;
using VALREVEX.UnitCapture;
using Xunit;

namespace VALREVEX.Tests.Capture
{
	static class CaptureUi
	{
		/// <summary>The stand-in passport's Traffic Analyzer licence count (the stand-in grants none itself).</summary>
		public static void SetTrafficLicences(int count)
		{
			var type = typeof(VistaNetService.CHC16Comm).Assembly.GetType("VistaNetService.ServiceState");
			var state = type.GetProperty("Instance").GetValue(null);
			var settings = (IDictionary<string, string>)type.GetField("Settings").GetValue(state);
			lock (type.GetField("Sync").GetValue(state))
				settings["TrafficLicenses"] = count.ToString();
		}

		/// <summary>
		/// Runs body with an empty capture save file whose output folder is a new temporary folder, and
		/// an empty queue; the user's files are put back afterwards. The analyser's exe is made the entry
		/// assembly (the capture stamps the inventory with the entry assembly's version).
		/// </summary>
		public static void WithCaptureFiles(Action<string> body)
		{
			global::VALREVEX.Tests.Analyser.TestInventory.EnsureEntryAssembly();
			var files = new[] { SaveFile.FileName, Queue.FileName };
			var kept = files.ToDictionary(f => f, f => File.Exists(f) ? File.ReadAllBytes(f) : null);
			var output = Path.Combine(Path.GetTempPath(), "capture-tests-" + Guid.NewGuid().ToString("N"));
			try
			{
				foreach (var f in files)
					File.Delete(f);
				SaveFile.Save(new SaveFile { CaptureOutputFolder = output });
				body(output);
			}
			finally
			{
				foreach (var kv in kept)
				{
					File.Delete(kv.Key);
					if (kv.Value != null)
						File.WriteAllBytes(kv.Key, kv.Value);
				}
			}
		}

		/// <summary>A capture definition of the stand-in's SONET network with the named nodes checked.</summary>
		public static Definition NewCapture(IServer server, string name, Definition.DataToSaveType data, params string[] nodes)
		{
			int excess = 0;
			var all = Utility.GetAllNodes(server, 100, ref excess);
			foreach (var node in all.SelectMany(n => n.Rings).SelectMany(r => r.Nodes))
				node.Checked = nodes.Contains(node.DisplayName);
			return new Definition { Name = name, DataToSave = data, EntityList = all };
		}

		public static object Call(object o, string method, params object[] args)
		{
			return o.GetType().GetMethod(method, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public, null,
				args.Select(a => a.GetType()).ToArray(), null).Invoke(o, args);
		}

		public static void Click(object form, string handler)
		{
			Call(form, handler, form, EventArgs.Empty);
		}

		public static Queue QueueOf(UnitDataCaptureForm form)
		{
			return OptionsUi.Get<Queue>(form, "m_Queue");
		}

		/// <summary>Pumps the UI thread's messages until the condition holds (fails after the time).</summary>
		public static void Pump(Func<bool> until, int seconds = 60)
		{
			var end = DateTime.Now.AddSeconds(seconds);
			while (!until())
			{
				Assert.True(DateTime.Now < end, "timed out");
				Application.DoEvents();
				Thread.Sleep(20);
			}
		}

		/// <summary>Waits until the capture window's queue has run out.</summary>
		public static void PumpUntilQueueDone(UnitDataCaptureForm form, int seconds = 90)
		{
			var worker = OptionsUi.Get<System.ComponentModel.BackgroundWorker>(form, "bgwCapture");
			Pump(() => !worker.IsBusy && !QueueOf(form).IsAnyQueued(), seconds);
		}

		public static string[] Files(string folder, string pattern = "*")
		{
			return Directory.Exists(folder) ? Directory.GetFiles(folder, pattern, SearchOption.AllDirectories) : new string[0];
		}

		public static string Log(string output)
		{
			return string.Join("\n", Files(Path.Combine(output, "Capture Logs")).OrderBy(f => f).Select(File.ReadAllText));
		}
	}
}
