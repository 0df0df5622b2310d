// Options dialog, SNMP tab, run from
// CH7Engine.ShowOptions(tab) on the service stand-in, behind the licence check.
using System;
using System.Linq;
using System.Windows.Forms;
using Xunit;

namespace VALREVEX.Tests.Client
{
	[Collection("Client UI")]
	public class OptionsSnmpTests
	{
		/// <summary>A step that fills the trap destination / V3 user dialog on screen and presses OK.</summary>
		static Func<bool> Fill(string title, params Tuple<string, string>[] values)
		{
			return () =>
			{
				var d = Application.OpenForms.Cast<Form>().LastOrDefault(x => x.Visible && x.Text == title);
				if (d == null)
					return false;
				foreach (var v in values)
				{
					var c = d.Controls.Find(v.Item1, false).Single();
					if (c is ComboBox)
						((ComboBox)c).SelectedItem = v.Item2;
					else
						c.Text = v.Item2;
				}
				OptionsUi.Close(d, DialogResult.OK);
				return true;
			};
		}

		[Fact]
		public void SnmpTabSavesAccessCommunityUserEngineIdTrapsAndDestinations()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					bool v2 = server.SnmpV2Enabled, v3 = server.SnmpV3Enabled, traps = server.SnmpTrapsEnabled;
					string community = server.SnmpV2Community, user = server.SnmpV3User, engineID = server.SnmpEngineID, destinations = server.SnmpTrapDestinations;
					using (var engine = OptionsUi.Engine(server))
					{
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Snmp),
							OptionsUi.OnOptions(f =>
							{
								Assert.Equal(community, OptionsUi.Find<TextBox>(f, "GCommunityTextBox").Text);
								if (!v2)
									OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "SnmpV2Enabled"));
								if (!traps)
									OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "SnmpSendTrapsCheckBox"));
								OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "SnmpV3Enabled"));
							}),
							() => server.SnmpV2Enabled && server.SnmpTrapsEnabled && server.SnmpV3Enabled != v3,
							OptionsUi.OnOptions(f =>
							{
								OptionsUi.Find<TextBox>(f, "GCommunityTextBox").Text = "secret-community";
								Assert.True(OptionsUi.Find<Button>(f, "GCommunityButton").Enabled);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "GCommunityButton"));
								OptionsUi.Find<CheckBox>(f, "SnmpEngineIDCheckBox").Checked = true;
								OptionsUi.Find<TextBox>(f, "SnmpEngineID").Text = "80001f8880aabbccdd";
								Assert.True(OptionsUi.Find<Button>(f, "SnmpEngineIDButton").Enabled);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "SnmpEngineIDButton"));
								OptionsUi.Click(OptionsUi.Find<Button>(f, "SnmpV3UserEditButton"));
							}),
							Fill("SNMP V3 User", Tuple.Create("User name", "nms"), Tuple.Create("Authentication", "SHA"), Tuple.Create("Authentication password", "authpass1"),
								Tuple.Create("Privacy", "AES"), Tuple.Create("Privacy password", "privpass1")),
							() => server.SnmpV3User == "nms\tSHA\tauthpass1\tAES\tprivpass1",
							OptionsUi.OnOptions(f => OptionsUi.Click(OptionsUi.Find<Button>(f, "AddDestButton"))),
							Fill("Add Trap Destination", Tuple.Create("Version", "v3"), Tuple.Create("Type", "Inform"), Tuple.Create("Host", "nms.example.invalid")),
							() => server.SnmpTrapDestinations.Contains("v3,Inform,nms.example.invalid"),
							OptionsUi.OnOptions(f =>
							{
								var grid = OptionsUi.Find<DataGridView>(f, "TrapDestinations");
								var row = grid.Rows.Cast<DataGridViewRow>().Single(r => (string)r.Cells[2].Value == "nms.example.invalid");
								grid.ClearSelection();
								row.Selected = true;
								Assert.True(OptionsUi.Find<Button>(f, "EditDestButton").Enabled);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "EditDestButton"));
							}),
							Fill("Edit Trap Destination", Tuple.Create("Type", "Trap"), Tuple.Create("Host", "10.0.0.9")),
							() => server.SnmpTrapDestinations.Contains("v3,Trap,10.0.0.9"),
							OptionsUi.OnOptions(f =>
							{
								var grid = OptionsUi.Find<DataGridView>(f, "TrapDestinations");
								grid.ClearSelection();
								grid.Rows.Cast<DataGridViewRow>().Single(r => (string)r.Cells[2].Value == "10.0.0.9").Selected = true;
								OptionsUi.Click(OptionsUi.Find<Button>(f, "DelDestButton"));
							}),
							() => !server.SnmpTrapDestinations.Contains("10.0.0.9"),
							OptionsUi.CloseOptions());

						Assert.Equal("secret-community", server.SnmpV2Community);
						Assert.Equal("80001f8880aabbccdd", server.SnmpEngineID);
						Assert.Equal(destinations ?? "", server.SnmpTrapDestinations);

						// Read back in the dialog opened again.
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Snmp),
							OptionsUi.OnOptions(f =>
							{
								Assert.True(OptionsUi.Find<CheckBox>(f, "SnmpV2Enabled").Checked);
								Assert.Equal(!v3, OptionsUi.Find<CheckBox>(f, "SnmpV3Enabled").Checked);
								Assert.Equal("secret-community", OptionsUi.Find<TextBox>(f, "GCommunityTextBox").Text);
								Assert.True(OptionsUi.Find<CheckBox>(f, "SnmpEngineIDCheckBox").Checked);
								Assert.Equal("80001f8880aabbccdd", OptionsUi.Find<TextBox>(f, "SnmpEngineID").Text);
							}),
							OptionsUi.CloseOptions());

						server.SnmpV2Enabled = v2;
						server.SnmpV3Enabled = v3;
						server.SnmpTrapsEnabled = traps;
						server.SnmpV2Community = community;
						server.SnmpV3User = user;
						server.SnmpEngineID = engineID;
						server.SnmpTrapDestinations = destinations;
					}
				}
			});
		}
	}
}
