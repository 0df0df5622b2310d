// Support of the Options dialog and login dialog tests:
// the stand-in connection as CEntry makes it, and a driver for the modal dialogs the code under test
// shows (steps run from a WinForms timer inside the dialog's own message loop).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using Xunit;

namespace VALREVEX.Tests.Client
{
	static class OptionsUi
	{
		public static IServer Connect(ILogProvider log)
		{
			var server = new global::VALREVEX.Service.Data.COM.Server(log);
			var end = DateTime.Now.AddSeconds(10);
			while (server.Root == null && DateTime.Now < end)
				Thread.Sleep(50);
			Assert.NotNull(server.Root);
			return server;
		}

		/// <summary>The local account the tests log in with, as SelectUserWizard links it.</summary>
		public static string LinkedName
		{
			get { return "L/NT/" + Environment.MachineName + "\\" + Environment.UserName; }
		}

		/// <summary>
		/// Starts behind the licence and PIN checks: this machine's account is a linked VistaNET
		/// administrator with an admin session open, through IServer.CreateConfigSession as SessionDlg
		/// opens it after its checks. (The stand-in binds no PIN, so SessionDlg's own check refuses.)
		/// </summary>
		public static int LogInBehindLicenceCheck(IServer server)
		{
			if (!server.Passport.Users.Any(u => u.Name == LinkedName))
			{
				int id = server.CreateConfigSessionOld("admin", Static.GetPsw("admin"), 600);
				Assert.NotEqual(0, id);
				var admins = server.Passport.UserGroups.First(g => g.IsAdmin);
				server.Passport.AddUser(LinkedName, "Local Administrator", "", admins.ID, 0, id);
			}
			var session = server.CreateConfigSession(Environment.MachineName, Environment.UserName, "password", 3600);
			Assert.NotEqual(0, session.Item1);
			Assert.True(server.IsAdminSession(session.Item1));
			return session.Item1;
		}

		/// <summary>The engine as CEntry builds it after the licence check.</summary>
		public static CH7Engine Engine(IServer server)
		{
			return new CH7Engine(server, () => new global::VALREVEX.Service.Data.COM.Monitor());
		}

		/// <summary>A step that waits for a dialog of that type and acts on it.</summary>
		public static Func<bool> On<T>(Action<T> act) where T : Form
		{
			return () =>
			{
				var f = Open<T>();
				if (f == null)
					return false;
				act(f);
				return true;
			};
		}

		/// <summary>A step that waits for the Options dialog and acts on it.</summary>
		public static Func<bool> OnOptions(Action<OptionsForm> act)
		{
			return () =>
			{
				var f = Open<OptionsForm>();
				if (f == null)
					return false;
				act(f);
				return true;
			};
		}

		/// <summary>A step that closes the Options dialog.</summary>
		public static Func<bool> CloseOptions()
		{
			return OnOptions(f => Close(f, DialogResult.Cancel));
		}

		/// <summary>
		/// Runs a test body on a new STA thread, as the program's own UI thread (CH7Engine names its
		/// thread "Main", which a thread allows once), and rethrows what it throws.
		/// </summary>
		public static void OnUiThread(Action body)
		{
			Exception failure = null;
			var thread = new Thread(() =>
			{
				try
				{
					body();
				}
				catch (Exception ex)
				{
					failure = ex;
				}
			});
			thread.SetApartmentState(ApartmentState.STA);
			thread.Start();
			thread.Join();
			if (failure != null)
				throw new Exception(failure.Message, failure);
		}

		/// <summary>The visible form of that type opened last, or null.</summary>
		public static T Open<T>() where T : Form
		{
			return Application.OpenForms.OfType<T>().LastOrDefault(f => f.Visible);
		}

		/// <summary>The message box on screen, or null.</summary>
		public static Form MessageBox()
		{
			return Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Visible && f.GetType().Name.Contains("MessageBox"));
		}

		/// <summary>The text of the message box on screen ("" when none).</summary>
		public static string MessageText()
		{
			var box = MessageBox();
			if (box == null)
				return "";
			return string.Join("\n", new[] { box.Text }.Concat(All(box).Select(c => c.Text)).Concat(
				box.GetType().GetFields(BindingFlags.Instance | BindingFlags.NonPublic).Where(f => f.FieldType == typeof(string)).Select(f => (string)f.GetValue(box))));
		}

		static IEnumerable<Control> All(Control c)
		{
			foreach (Control child in c.Controls)
			{
				yield return child;
				foreach (var d in All(child))
					yield return d;
			}
		}

		public static T Find<T>(Control parent, string name) where T : Control
		{
			return (T)parent.Controls.Find(name, true).Single();
		}

		public static T Get<T>(object o, string field)
		{
			for (var t = o.GetType(); t != null; t = t.BaseType)
			{
				var f = t.GetField(field, BindingFlags.Instance | BindingFlags.NonPublic | BindingFlags.Public);
				if (f != null)
					return (T)f.GetValue(o);
			}
			throw new MissingFieldException(o.GetType().Name, field);
		}

		/// <summary>
		/// Clicks a control as the user does (a check box toggles first). The click is posted to the
		/// message loop, so that a dialog it opens does not block the step (the timer does not tick
		/// again while a step runs).
		/// </summary>
		public static void Click(Control c)
		{
			var onClick = typeof(Control).GetMethod("OnClick", BindingFlags.Instance | BindingFlags.NonPublic);
			c.BeginInvoke(new Action(() => onClick.Invoke(c, new object[] { EventArgs.Empty })));
		}

		/// <summary>A step that picks that file in the open or save file dialog on screen.</summary>
		public static Func<bool> ChooseFile(string path)
		{
			return () =>
			{
				var form = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Visible && f.GetType().GetField("owner", BindingFlags.Instance | BindingFlags.NonPublic) != null);
				var dialog = form == null ? null : form.GetType().GetField("owner", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(form) as FileDialog;
				if (dialog == null)
					return false;
				var combo = (Control)typeof(FileDialog).GetField("fileNameComboBox", BindingFlags.Instance | BindingFlags.NonPublic).GetValue(dialog);
				combo.Text = path;
				typeof(FileDialog).GetMethod("OnClickOpenSaveButton", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(dialog, new object[] { null, EventArgs.Empty });
				return true;
			};
		}

		/// <summary>Closes a dialog with that result.</summary>
		public static void Close(Form f, DialogResult result)
		{
			f.DialogResult = result;
			if (f.Visible)
				f.Close();
		}

		/// <summary>Answers the message box on screen; false while none shows.</summary>
		public static bool AnswerMessage(DialogResult result, List<string> texts = null)
		{
			var box = MessageBox();
			if (box == null)
				return false;
			if (texts != null)
				texts.Add(MessageText());
			Close(box, result);
			return true;
		}

		/// <summary>
		/// Calls blockingCall (which shows a modal dialog) and runs the steps one after the other from
		/// a timer inside that dialog's message loop; a step returns false to be called again on the
		/// next tick. Clicks are posted (Click), so the steps after one that opens a dialog run inside
		/// that dialog. After 20 s, or when a step fails, every dialog is closed and the test fails.
		/// </summary>
		public static void Run(Action blockingCall, params Func<bool>[] steps)
		{
			int next = 0;
			Exception failure = null;
			var deadline = DateTime.Now.AddSeconds(20);
			var timer = new System.Windows.Forms.Timer { Interval = 40 };
			timer.Tick += (s, e) =>
			{
				try
				{
					if (next >= steps.Length)
						return;
					if (DateTime.Now > deadline)
						throw new TimeoutException("step " + next + " did not complete");
					int i = next;
					next = i + 1;
					if (!steps[i]() && next == i + 1)
						next = i;
				}
				catch (Exception ex)
				{
					failure = failure ?? ex;
					next = steps.Length;
					foreach (var f in Application.OpenForms.Cast<Form>().Where(f => f.Modal).ToList())
						Close(f, DialogResult.Cancel);
				}
			};
			timer.Start();
			try
			{
				blockingCall();
			}
			finally
			{
				timer.Stop();
				timer.Dispose();
			}
			if (failure != null)
				throw new Exception("dialog step failed: " + failure.Message, failure);
			Assert.True(next == steps.Length, "the dialog closed before step " + next);
		}
	}
}
