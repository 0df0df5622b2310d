// Options dialog, Startup and System tabs, run from
// CH7Engine.ShowOptions(tab) on the service stand-in, behind the licence check.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using Xunit;

namespace VALREVEX.Tests.Client
{
	[Collection("Client UI")]
	public class OptionsStartupTests
	{
		[Fact]
		public void StartupTabSavesToTheServiceAndReadsBack()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					uint remote = server.RemoteDataPort, sync = server.SynchronizationPort;
					bool vsa = server.VSAConnected, is247 = server.ThisIs247PC, autoClose = server.ResourceAutoClose;
					var peers = server.Synchro.RemotePeers.ToList();
					using (var engine = OptionsUi.Engine(server))
					{
						bool sound = engine.PersistAlarmsSound;
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Startup),
							OptionsUi.OnOptions(f =>
							{
								OptionsUi.Find<TextBox>(f, "RemoteDataTextBox").Text = (remote + 100).ToString();
								OptionsUi.Click(OptionsUi.Find<Button>(f, "RemoteDataButton"));
								OptionsUi.Find<TextBox>(f, "SynchronizationTextBox").Text = (sync + 100).ToString();
								OptionsUi.Click(OptionsUi.Find<Button>(f, "SynchronizationButton"));
								OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "A24_7PCCheckBox"));
								OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "AlarmsSoundCheckBox"));
								if (!vsa)
									OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "VSAConnectCheckBox"));
							}),
							() => server.VSAConnected,
							OptionsUi.OnOptions(f =>
							{
								OptionsUi.Find<TextBox>(f, "IpTextBox").Text = "peer-three.invalid";
								OptionsUi.Click(OptionsUi.Find<Button>(f, "AddButton"));
							}),
							() => server.Synchro.RemotePeers.Contains("peer-three.invalid"),
							OptionsUi.OnOptions(f =>
							{
								var list = OptionsUi.Find<ListView>(f, "ServList");
								list.Items.Cast<ListViewItem>().Single(i => i.Text == peers[0]).Selected = true;
								OptionsUi.Click(OptionsUi.Find<Button>(f, "EraseServButton"));
							}),
							() => !server.Synchro.RemotePeers.Contains(peers[0]),
							OptionsUi.CloseOptions());

						Assert.Equal(remote + 100, server.RemoteDataPort);
						Assert.Equal(sync + 100, server.SynchronizationPort);
						Assert.Equal(!is247, server.ThisIs247PC);
						Assert.Equal(is247, server.ResourceAutoClose);
						Assert.Equal(!sound, engine.PersistAlarmsSound);
						Assert.Equal(!sound, global::VALREVEX.Registry.Root.AlarmsSound);

						// Read back: a new connection to the service and the dialog opened again.
						using (var other = OptionsUi.Connect(log))
						{
							Assert.Equal(remote + 100, other.RemoteDataPort);
							Assert.Equal(peers.Skip(1).Concat(new[] { "peer-three.invalid" }).OrderBy(p => p), other.Synchro.RemotePeers.OrderBy(p => p));
						}
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Startup),
							OptionsUi.OnOptions(f =>
							{
								Assert.Equal((remote + 100).ToString(), OptionsUi.Find<TextBox>(f, "RemoteDataTextBox").Text);
								Assert.Equal((sync + 100).ToString(), OptionsUi.Find<TextBox>(f, "SynchronizationTextBox").Text);
								Assert.Equal(!is247, OptionsUi.Find<CheckBox>(f, "A24_7PCCheckBox").Checked);
								Assert.Equal(!sound, OptionsUi.Find<CheckBox>(f, "AlarmsSoundCheckBox").Checked);
								Assert.True(OptionsUi.Find<CheckBox>(f, "VSAConnectCheckBox").Checked);
								Assert.Contains("peer-three.invalid", OptionsUi.Find<ListView>(f, "ServList").Items.Cast<ListViewItem>().Select(i => i.Text));
							}),
							OptionsUi.CloseOptions());

						server.RemoteDataPort = remote;
						server.SynchronizationPort = sync;
						server.ThisIs247PC = is247;
						server.ResourceAutoClose = autoClose;
						server.VSAConnected = vsa;
						server.Synchro.RemotePeers = peers;
						engine.PersistAlarmsSound = sound;
					}
				}
			});
		}

		[Fact]
		public void InvalidPortNumberIsRefused()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					uint before = server.RemoteDataPort;
					var messages = new List<string>();
					TextBox box = null;
					using (var engine = OptionsUi.Engine(server))
					{
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Startup),
							OptionsUi.OnOptions(f =>
							{
								box = OptionsUi.Find<TextBox>(f, "RemoteDataTextBox");
								box.Text = "70000";
								OptionsUi.Click(OptionsUi.Find<Button>(f, "RemoteDataButton"));
							}),
							() => OptionsUi.AnswerMessage(DialogResult.OK, messages),
							OptionsUi.CloseOptions());

						Assert.Contains("not a valid port number", messages.Single());
						Assert.Equal(before.ToString(), box.Text);
						Assert.Equal(before, server.RemoteDataPort);
					}
				}
			});
		}

		[Fact]
		public void SystemTabSavesRouteStartupViewAndLanguage()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					ushort lang = server.LangSetting;
					var route = server.NetworkRoute;
					using (var engine = OptionsUi.Engine(server))
					{
						string chosen = null;
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.System),
							OptionsUi.OnOptions(f =>
							{
								Assert.Same(OptionsUi.Get<TabPage>(f, "SysTabPage"), OptionsUi.Find<TabControl>(f, "TabControl1").SelectedTab);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonSelectIP"));
							}),
							() =>
							{
								var dlg = Application.OpenForms.Cast<Form>().LastOrDefault(x => x.Visible && x.Text == "Preferred Network Adapter/IP");
								if (dlg == null)
									return false;
								var list = dlg.Controls.OfType<ListBox>().Single();
								Assert.NotEqual(-1, list.SelectedIndex);
								chosen = (string)list.SelectedItem;
								OptionsUi.Close(dlg, DialogResult.OK);
								return true;
							},
							() => chosen.Contains(": " + server.NetworkRoute.IP + " / " + server.NetworkRoute.SubnetMask),
							OptionsUi.OnOptions(f =>
							{
								OptionsUi.Find<ComboBox>(f, "StartViewComboBox").SelectedIndex = 1;
								Assert.True(OptionsUi.Get<TextBox>(f, "SelectedRingNumber").Visible);
								OptionsUi.Find<TextBox>(f, "SelectedRingNumber").Text = "2x";
								Assert.Equal("2", OptionsUi.Find<TextBox>(f, "SelectedRingNumber").Text);
								OptionsUi.Find<ComboBox>(f, "LangComboBox").SelectedIndex = 2;
							}),
							OptionsUi.CloseOptions());

						// The language goes to the service, the start-up view stays with this client.
						Assert.Equal((ushort)1049, server.LangSetting);
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.System),
							OptionsUi.OnOptions(f =>
							{
								Assert.Equal(1, OptionsUi.Find<ComboBox>(f, "StartViewComboBox").SelectedIndex);
								Assert.Equal("2", OptionsUi.Find<TextBox>(f, "SelectedRingNumber").Text);
								Assert.Equal(2, OptionsUi.Find<ComboBox>(f, "LangComboBox").SelectedIndex);
								OptionsUi.Find<ComboBox>(f, "StartViewComboBox").SelectedIndex = 0;
							}),
							OptionsUi.CloseOptions());
						server.LangSetting = lang;
						server.NetworkRoute = route;
					}
				}
			});
		}
	}
}
