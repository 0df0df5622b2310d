// Support of the unit data capture tests: the stand-in connection with a
// Traffic Analyzer licence count set in the test's own stand-in state, the capture files kept apart from
// the user's, and the capture window driven on its own UI thread.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Runtime.Remoting.Messaging;
using System.Runtime.Remoting.Proxies;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;
using VALREVEX.Tests.Client;
using VALREVEX.UnitCapture;
using Xunit;

namespace VALREVEX.Tests.Capture
{
	static class CaptureUi
	{
		/// <summary>
		/// The test's own stand-in call for the licence count: the server as the client sees it, whose
		/// passport reports that many Traffic Analyzer licences (the service stand-in itself grants none);
		/// every other call goes to the server.
		/// </summary>
		public static IServer Licenced(IServer server, int trafficLicences)
		{
			var passport = (IPassport)new Forward(typeof(IPassport), server.Passport,
				m => m.Name == "get_TrafficLicenses" ? (object)trafficLicences : null).GetTransparentProxy();
			return (IServer)new Forward(typeof(IServer), server, m => m.Name == "get_Passport" ? passport : null).GetTransparentProxy();
		}

		class Forward : RealProxy
		{
			readonly object m_Target;
			readonly Func<MethodBase, object> m_Answer;

			public Forward(Type type, object target, Func<MethodBase, object> answer)
				: base(type)
			{
				m_Target = target;
				m_Answer = answer;
			}

			public override IMessage Invoke(IMessage msg)
			{
				var call = (IMethodCallMessage)msg;
				try
				{
					var answer = m_Answer(call.MethodBase);
					var result = answer ?? call.MethodBase.Invoke(m_Target, call.InArgs);
					return new ReturnMessage(result, null, 0, call.LogicalCallContext, call);
				}
				catch (TargetInvocationException e)
				{
					return new ReturnMessage(e.InnerException, call);
				}
			}
		}

		/// <summary>
		/// Runs body with the capture's files (save file, queue) in a new application data folder (under
		/// Mono, ApplicationData follows XDG_CONFIG_HOME), an empty save file whose output folder is a new
		/// temporary folder, and an empty queue. The analyser's exe is made the entry assembly (the capture
		/// stamps the inventory with the entry assembly's version).
		/// </summary>
		public static void WithCaptureFiles(Action<string> body)
		{
			global::VALREVEX.Tests.Analyser.TestInventory.EnsureEntryAssembly();
			var folder = Path.Combine(Path.GetTempPath(), "capture-tests-" + Guid.NewGuid().ToString("N"));
			var output = Path.Combine(folder, "output");
			var config = Environment.GetEnvironmentVariable("XDG_CONFIG_HOME");
			Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", Path.Combine(folder, "config"));
			// The capture's worker reports to this thread through this context (Mono's WinForms context
			// posts to the first UI thread of the process, which another test may have ended).
			var autoInstall = WindowsFormsSynchronizationContext.AutoInstall;
			WindowsFormsSynchronizationContext.AutoInstall = false;
			SynchronizationContext.SetSynchronizationContext(s_Context);
			try
			{
				Assert.StartsWith(folder, SaveFile.FileName);
				SaveFile.Save(new SaveFile { CaptureOutputFolder = output });
				body(output);
			}
			finally
			{
				WindowsFormsSynchronizationContext.AutoInstall = autoInstall;
				Environment.SetEnvironmentVariable("XDG_CONFIG_HOME", config);
				try
				{
					Directory.Delete(folder, true);
				}
				catch (Exception)
				{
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

		/// <summary>The unit configuration file names of a node's units in the inventory, sorted.</summary>
		public static string[] UnitFiles(IServer server, string node)
		{
			return server.Root.Descendants().OfType<INode>().Single(n => n.Name == node).GetUnits()
				.Select(u => u.Name + ".vux").OrderBy(f => f).ToArray();
		}

		public static object Call(object o, string method, params object[] args)
		{
			SynchronizationContext.SetSynchronizationContext(s_Context);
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

		[ThreadStatic]
		static PumpContext s_ContextOfThread;

		static PumpContext s_Context
		{
			get { return s_ContextOfThread ?? (s_ContextOfThread = new PumpContext()); }
		}

		/// <summary>Runs what is posted to it when the test's thread pumps.</summary>
		class PumpContext : SynchronizationContext
		{
			readonly System.Collections.Concurrent.ConcurrentQueue<Tuple<SendOrPostCallback, object>> m_Posted = new System.Collections.Concurrent.ConcurrentQueue<Tuple<SendOrPostCallback, object>>();

			public override void Post(SendOrPostCallback d, object state)
			{
				m_Posted.Enqueue(Tuple.Create(d, state));
			}

			public void Run()
			{
				Tuple<SendOrPostCallback, object> p;
				while (m_Posted.TryDequeue(out p))
					p.Item1(p.Item2);
			}
		}

		/// <summary>
		/// Runs what the workers posted to this thread (for steps inside a modal dialog's loop) and
		/// makes the test's context current again.
		/// </summary>
		public static void RunPosted()
		{
			s_Context.Run();
			SynchronizationContext.SetSynchronizationContext(s_Context);
		}

		/// <summary>Pumps the UI thread's messages until the condition holds (fails after the time).</summary>
		public static void Pump(Func<bool> until, int seconds = 60)
		{
			var end = DateTime.Now.AddSeconds(seconds);
			while (!until())
			{
				Assert.True(DateTime.Now < end, "timed out");
				s_Context.Run();
				Application.DoEvents();
				SynchronizationContext.SetSynchronizationContext(s_Context);
				Thread.Sleep(20);
			}
		}

		/// <summary>Waits until the capture window's queue has run out.</summary>
		public static void PumpUntilQueueDone(UnitDataCaptureForm form, int seconds = 90)
		{
			var worker = OptionsUi.Get<System.ComponentModel.BackgroundWorker>(form, "bgwCapture");
			Pump(() => !worker.IsBusy && !QueueOf(form).IsAnyQueued(), seconds);
		}

		/// <summary>Runs a Traffic Analyzer capture of the named nodes at once; the ring XML files it wrote.</summary>
		public static string[] CaptureTrafficXml(IServer server, string output, params string[] nodes)
		{
			var form = new UnitDataCaptureForm(server);
			form.Show();
			form.AddToQueue(NewCapture(server, "TA", Definition.DataToSaveType.TrafficAnalystOnly, nodes), true);
			PumpUntilQueueDone(form);
			form.Close();
			return Files(Path.Combine(output, "Traffic Analyzer"), "*.xml");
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
