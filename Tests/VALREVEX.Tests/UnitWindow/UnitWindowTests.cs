// The unit window: MainForm opens the VB unit screen named by a unit on
// the service stand-in (MainForm created with the stand-in server, as CH7Engine does after the
// licence check; the configuration session is opened directly, behind the login dialog's PIN check).
using System;
using System.IO;
using System.Linq;
using System.Reflection;
using System.Threading;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Extensions;
using VALREVEX.Tests.Client;
using Xunit;

namespace VALREVEX.Tests.UnitWindow
{
	[Collection("Client UI")]
	public class UnitWindowTests : IDisposable
	{
		const string SyncUnit = "R1N2-SYNC-L";
		readonly IServer m_Server;
		readonly MainForm m_Main;

		public UnitWindowTests()
		{
			m_Server = new global::VALREVEX.Service.Data.COM.Server(new TextLogProvider(null));
			for (int i = 0; i < 200 && m_Server.Root == null; i++)
				Thread.Sleep(50);
			m_Main = new MainForm(m_Server, null, null);
			m_Main.Show();
			Application.DoEvents();
		}

		public void Dispose()
		{
			// Not Close(): closing the main window ends the application (Application.Exit).
			m_Main.Dispose();
			m_Server.Dispose();
		}

		static T Find<T>(Control parent, string name) where T : Control
		{
			return (T)parent.Controls.Find(name, true).Single();
		}

		/// <summary>The unit's value of a datapoint as the service has it now.</summary>
		string ServiceValue(string datapoint)
		{
			IUnit unit = (IUnit)m_Server.GetEntityByID(((IUnit)m_Main.SelectedEntity).PhysicalID);
			return unit.Groups()[0].Datapoints.Single(d => d.Name == datapoint).Value(0);
		}

		static bool WaitFor(Func<bool> condition)
		{
			for (int i = 0; i < 100 && !condition(); i++)
			{
				Application.DoEvents();
				Thread.Sleep(50);
			}
			return condition();
		}

		Control OpenSyncScreen(string unit = SyncUnit)
		{
			Assert.True(m_Main.SelectUnit(unit));
			Assert.True(m_Main.OpenUnitWindow());
			Application.DoEvents();
			return (Control)m_Main.UnitView.Screen;
		}

		int OpenSession()
		{
			int session = m_Server.CreateConfigSessionOld("admin", Static.GetPsw("admin"), 600);
			Assert.NotEqual(0, session);
			return session;
		}

		/// <summary>Puts a value of the selected unit back and closes the configuration session.</summary>
		void Restore(int session, string datapoint, string value)
		{
			IUnit unit = (IUnit)m_Main.SelectedEntity;
			int dp = unit.Groups()[0].DatapointIndexByName(datapoint);
			m_Server.SetDatapointValue((ulong)unit.PhysicalID, 0, (uint)dp, 0, session, value);
			m_Server.KillConfigSession();
		}

		[Fact]
		public void OpenUnitWindow_ShowsTheUnitsScreenWithItsValues()
		{
			Control screen = OpenSyncScreen();

			Assert.IsType<global::VALREVEX.VALREVEX.Sync>(screen);
			Assert.Equal(SyncUnit, ((IUnitCustomControl)screen).Unit.Name);
			Assert.Equal("R1N2-SYNC-R", ((IUnitCustomControl)screen).UnitCompanion.Name);
			Assert.Equal("Bits", Find<ComboBox>(screen, "Mode").Text);
			Assert.Equal("Bits-A", Find<Control>(screen, "SyncSrc").Text.Trim());
		}

		[Fact]
		public void ChangeConfigureAndUndo_WriteTheValueToTheServiceAndBack()
		{
			Control screen = OpenSyncScreen();
			int session = OpenSession();
			try
			{
				ComboBox mode = Find<ComboBox>(screen, "Mode");
				mode.SelectedIndex = mode.Items.IndexOf("Internal");
				Assert.True(((IUnitCustomControl)screen).CanConfigure);

				Assert.Equal(ConfigureResult.Success, m_Main.UnitView.Configure(false));
				Assert.Equal("Internal", ServiceValue("Mode"));
				Assert.True(((IUnitCustomControl)screen).CanUndo);

				Assert.Equal(ConfigureResult.Success, m_Main.UnitView.Undo());
				Assert.Equal("Bits", ServiceValue("Mode"));
				Assert.False(((IUnitCustomControl)screen).CanUndo);
				// The screen reads the value back from the service.
				Assert.True(WaitFor(() => mode.Text == "Bits"));
			}
			finally
			{
				Restore(session, "Mode", "Bits");
			}
		}

		[Fact]
		public void ConfigureRefusedAtLogin_KeepsTheEditAndTheNextUndoPutsBackTheUnitsValue()
		{
			Control screen = OpenSyncScreen();
			ComboBox mode = Find<ComboBox>(screen, "Mode");
			mode.SelectedIndex = mode.Items.IndexOf("Internal");
			ConfigureResult refused = ConfigureResult.NoChange;
			// No session: the login (its first box or dialog) is cancelled.
			OptionsUi.Run(() => refused = m_Main.UnitView.Configure(false), () =>
			{
				Form login = Application.OpenForms.Cast<Form>().LastOrDefault(f => f.Visible && f.Modal);
				if (login != null)
					OptionsUi.Close(login, DialogResult.Cancel);
				return login != null;
			});
			Assert.Equal(ConfigureResult.Cancelled, refused);
			Assert.False(m_Main.UnitView.Screen.CanUndo);

			int session = OpenSession();
			try
			{
				Assert.Equal(ConfigureResult.Success, m_Main.UnitView.Configure(false));
				Assert.Equal("Internal", ServiceValue("Mode"));
				Assert.Equal(ConfigureResult.Success, m_Main.UnitView.Undo());
				Assert.Equal("Bits", ServiceValue("Mode"));
			}
			finally
			{
				Restore(session, "Mode", "Bits");
			}
		}

		[Fact]
		public void UnitTab_TheScreenStopsReadingTheServiceWhileAnotherTabIsInFront()
		{
			Control screen = OpenSyncScreen();
			TabControl tabs = m_Main.MainControl.Tabs;
			TabPage unitTab = tabs.SelectedTab;
			PropertyInfo timer = typeof(global::VALREVEX.VALREVEX.UnitBaseControl).GetProperty("m_TickTimer", BindingFlags.Instance | BindingFlags.NonPublic);
			Func<bool> polling = () => ((System.Windows.Forms.Timer)timer.GetValue(screen)).Enabled;

			tabs.SelectedIndex = 0;
			Assert.False(polling());
			tabs.SelectedTab = unitTab;
			Assert.True(polling());
		}

		[Fact]
		public void ConfirmedSlotChange_IsConfiguredAndTheViewReloadsWithoutUndo()
		{
			Control screen = OpenSyncScreen("R2N1-DTT");
			NumericUpDown slot = Find<NumericUpDown>(screen, "Slot");
			string before = ServiceValue("Slot");
			int session = OpenSession();
			try
			{
				slot.Value = slot.Value + 1;
				Application.DoEvents();
				var asked = new System.Collections.Generic.List<string>();
				ConfigureResult result = ConfigureResult.NoChange;
				OptionsUi.Run(() => result = m_Main.UnitView.Configure(false), () => OptionsUi.AnswerMessage(DialogResult.OK, asked));

				Assert.Contains("unit view to reload", asked.Single());
				Assert.Equal(ConfigureResult.Success, result);
				Assert.Equal((int.Parse(before) + 1).ToString(), ServiceValue("Slot"));
				Assert.False(m_Main.UnitView.Screen.CanUndo);
				Assert.False(m_Main.UnitView.Screen.CanConfigure);
			}
			finally
			{
				Restore(session, "Slot", before);
			}
		}

		[Fact]
		public void Configure_WithoutAnEdit_WritesNothing()
		{
			OpenSyncScreen();
			Assert.Equal(ConfigureResult.NoChange, m_Main.UnitView.Configure(false));
			Assert.False(m_Main.UnitView.Screen.CanUndo);
		}

		[Fact]
		public void SaveUCF_WritesTheUnitsConfigurationFile()
		{
			OpenSyncScreen();
			string dir = Path.Combine(Path.GetTempPath(), "UnitWindowTests");
			if (Directory.Exists(dir))
				Directory.Delete(dir, true);

			string file = m_Main.UnitView.SaveUCF(dir, m_Main.UnitView.Unit, true);

			string[] lines = File.ReadAllLines(file);
			Assert.Equal("VUX 2 - VistaNET Unit Data Exchange File, version 2", lines[0]);
			Assert.Equal("SYNC", lines[1]);
			int mode = Array.IndexOf(lines, "Mode");
			Assert.Equal("Sync", lines[mode - 1]);
			Assert.Equal("Bits", lines[mode + 1]);
		}

		[Fact]
		public void DebugWindow_ListsTheScreensDebugCategories()
		{
			OpenSyncScreen();
			Form debug = (Form)m_Main.ShowDebugWindow();
			try
			{
				Button refresh = Find<Button>(debug, "buttonRefreshDebug");
				Find<TabControl>(debug, "tabControlMain").SelectedTab = (TabPage)refresh.Parent;
				Application.DoEvents();
				refresh.PerformClick();

				ComboBox categories = Find<ComboBox>(debug, "comboDebugCats");
				Assert.Equal(new[] { "default", "vcicollections", "unit.groups" }, categories.Items.Cast<string>());
				Assert.StartsWith("SYNC [VALREVEX.VALREVEX.Sync]", Find<Label>(debug, "labelUnitDebugInfoName").Text);
			}
			finally
			{
				debug.Dispose();
			}
		}
	}
}
