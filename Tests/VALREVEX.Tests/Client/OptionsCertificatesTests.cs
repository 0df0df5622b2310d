// Options dialog, Certificates tab, run from
// CH7Engine.ShowOptions(tab) on the service stand-in, behind the licence check. The restart task
// goes to the Task Scheduler stand-in (stubs/TaskScheduler).
using System;
using System.Collections.Generic;
using System.Diagnostics;
using System.Drawing;
using System.IO;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace VALREVEX.Tests.Client
{
	[Collection("Client UI")]
	public class OptionsCertificatesTests
	{
		const string CertsKey = @"HKEY_CURRENT_USER\Software\ExampleVendor\VistaNET\Certificates";
		const string TaskName = "Restart VistaNET Service";

		static void OpenSsl(string args)
		{
			var p = Process.Start(new ProcessStartInfo("openssl", args) { UseShellExecute = false, RedirectStandardError = true, RedirectStandardOutput = true });
			p.StandardError.ReadToEnd();
			p.WaitForExit();
			Assert.Equal(0, p.ExitCode);
		}

		static string Registry(string name)
		{
			return Convert.ToString(global::VALREVEX.Extensions.Extensions.ReadFromRegistry(CertsKey, name, ""));
		}

		static TaskScheduler.IRegisteredTask RestartTask()
		{
			TaskScheduler.ITaskService service = new TaskScheduler.TaskScheduler();
			service.Connect(null, null, null, null);
			return service.GetFolder(@"\").GetTasks(0).Cast<TaskScheduler.IRegisteredTask>().SingleOrDefault(t => t.Name == TaskName);
		}

		[Fact]
		public void CertificatesAreValidatedStagedCopiedAndTheRestartIsScheduledAndRemoved()
		{
			OptionsUi.OnUiThread(() =>
			{
				string dir = Path.Combine(Path.GetTempPath(), "OptionsCertificatesTests");
				Directory.CreateDirectory(dir);
				string installed = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "ca.pem");
				string newCa = Path.Combine(dir, "ca-new.pem"), dh = Path.Combine(dir, "dh-new.pem");
				string notACertificate = Path.Combine(dir, "readme.pem"), copy = Path.Combine(dir, "ca-copy.pem");
				// The installed CA certificate expires in 30 days: shown in red.
				OpenSsl("req -x509 -newkey rsa:1024 -nodes -keyout \"" + Path.Combine(dir, "k1.pem") + "\" -out \"" + installed + "\" -days 30 -subj /CN=installed");
				OpenSsl("req -x509 -newkey rsa:1024 -nodes -keyout \"" + Path.Combine(dir, "k2.pem") + "\" -out \"" + newCa + "\" -days 400 -subj /CN=new");
				OpenSsl("dhparam -out \"" + dh + "\" 512");
				File.WriteAllText(notACertificate, "not a certificate");
				File.Delete(copy);
				foreach (var name in new[] { "CaFile", "ServerFile", "DhFile" })
					global::VALREVEX.Extensions.Extensions.SaveToRegistry(CertsKey, name, "");
				global::VALREVEX.Extensions.Extensions.SaveToRegistry(CertsKey, "RestartService", false);
				try
				{
					using (var log = new TextLogProvider(null))
					{
						var server = OptionsUi.Connect(log);
						OptionsUi.LogInBehindLicenceCheck(server);
						using (var engine = OptionsUi.Engine(server))
						{
							var messages = new List<string>();
							DateTime at = DateTime.Now.AddDays(1);
							string script = null;
							OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Certificates),
								OptionsUi.OnOptions(f =>
								{
									Assert.Equal(Color.Red, OptionsUi.Get<Label>(f, "lblCa").ForeColor);
									Assert.Contains("Expires", OptionsUi.Get<Label>(f, "lblCa").Text);
									Assert.NotEqual(Color.Red, OptionsUi.Get<Label>(f, "lblServer").ForeColor);
									OptionsUi.Click(OptionsUi.Get<CheckBox>(f, "chkCa"));
								}),
								OptionsUi.OnOptions(f => OptionsUi.Click(OptionsUi.Get<Button>(f, "btnCaBrowse"))),
								OptionsUi.ChooseFile(notACertificate),
								() => OptionsUi.AnswerMessage(DialogResult.OK, messages),
								OptionsUi.OnOptions(f =>
								{
									Assert.Equal("", Registry("CaFile"));
									OptionsUi.Click(OptionsUi.Get<Button>(f, "btnCaBrowse"));
								}),
								OptionsUi.ChooseFile(newCa),
								() => Registry("CaFile") == "ca-new.pem",
								OptionsUi.OnOptions(f =>
								{
									OptionsUi.Click(OptionsUi.Get<CheckBox>(f, "chkDh"));
									OptionsUi.Click(OptionsUi.Get<Button>(f, "btnDhBrowse"));
								}),
								OptionsUi.ChooseFile(dh),
								() => Registry("DhFile") == "dh-new.pem",
								// Save a copy of the installed CA certificate.
								OptionsUi.OnOptions(f => OptionsUi.Click(OptionsUi.Get<Button>(f, "btnCaSelect"))),
								OptionsUi.ChooseFile(copy),
								() => File.Exists(copy),
								OptionsUi.OnOptions(f => OptionsUi.Click(OptionsUi.Get<Button>(f, "btnSetSchedule"))),
								() =>
								{
									var d = Application.OpenForms.Cast<Form>().LastOrDefault(x => x.Visible && x.Text == "Schedule Service Restart");
									if (d == null)
										return false;
									d.Controls.OfType<DateTimePicker>().Single().Value = at;
									OptionsUi.Close(d, DialogResult.OK);
									return true;
								},
								OptionsUi.OnOptions(f =>
								{
									Assert.True(OptionsUi.Get<CheckBox>(f, "chkScheduler").Enabled);
									OptionsUi.Click(OptionsUi.Get<CheckBox>(f, "chkScheduler"));
								}),
								() => RestartTask() != null,
								OptionsUi.OnOptions(f =>
								{
									var task = RestartTask();
									var trigger = task.Definition.Triggers.Cast<TaskScheduler.ITrigger>().Single();
									Assert.Equal(at.ToString("yyyy-MM-ddTHH:mm:ss"), trigger.StartBoundary);
									script = ((TaskScheduler.IExecAction)task.Definition.Actions.Cast<TaskScheduler.IAction>().Single()).Path;
									string text = File.ReadAllText(script);
									Assert.Contains("ca-new.pem\" \"", text);
									Assert.Contains("dh1024.pem", text);
									Assert.Contains("net stop VistaNetService", text);
									Assert.True(Convert.ToBoolean(global::VALREVEX.Extensions.Extensions.ReadFromRegistry(CertsKey, "RestartService", false)));
									// The choices are locked while the restart is pending.
									Assert.False(OptionsUi.Get<CheckBox>(f, "chkCa").Enabled);
									OptionsUi.Click(OptionsUi.Get<CheckBox>(f, "chkScheduler"));
								}),
								() => RestartTask() == null,
								OptionsUi.CloseOptions());

							Assert.Contains("Error when validating certificate", messages.Single());
							Assert.Equal(File.ReadAllText(installed), File.ReadAllText(copy));
							Assert.Equal("", Registry("CaFile"));
							Assert.Equal("", Registry("DhFile"));
							Assert.False(File.Exists(script));
						}
					}
				}
				finally
				{
					File.Delete(installed);
					Directory.Delete(dir, true);
				}
			});
		}
	}
}
