// Options dialog, Users and Groups tabs, run from
// CH7Engine.ShowOptions(tab) on the service stand-in, behind the licence check.
using System;
using System.Collections.Generic;
using System.Drawing;
using System.Drawing.Printing;
using System.Linq;
using System.Reflection;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VALREVEX.Service.Extensions;
using VALREVEX.Service.Structs;
using Xunit;

namespace VALREVEX.Tests.Client
{
	[Collection("Client UI")]
	public class OptionsUsersGroupsTests
	{
		[Fact]
		public void UsersTabAddsThroughWizardUpdatesDeletesAndShowsObsoleteAccounts()
		{
			OptionsUi.OnUiThread(() =>
			{
				// Another account of this machine than the one logged in.
				var account = LocalAccounts.Find("").First(a => a.Name != Environment.UserName);
				string linked = "L/NT/" + Environment.MachineName + "\\" + account.Name;
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					using (var engine = OptionsUi.Engine(server))
					{
						int linkedOnly = 0;
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Users),
							OptionsUi.OnOptions(f =>
							{
								linkedOnly = OptionsUi.Find<ListView>(f, "listViewUsers").Items.Count;
								OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonAddUser"));
							}),
							OptionsUi.On<SelectUserWizard>(w =>
							{
								OptionsUi.Find<TextBox>(w, "textSearch").Text = account.Name;
								OptionsUi.Click(OptionsUi.Find<Button>(w, "buttonSearch"));
							}),
							OptionsUi.On<SelectUserWizard>(w =>
							{
								var item = OptionsUi.Find<ListView>(w, "listAccounts").Items.Cast<ListViewItem>().Single(i => i.Text == account.Name);
								item.Checked = true;
								OptionsUi.Find<ComboBox>(w, "comboGroup").SelectedItem = "Operators";
								OptionsUi.Click(OptionsUi.Find<Button>(w, "buttonOK"));
							}),
							() => server.Passport.Users.Any(u => u.Name == linked),
							OptionsUi.OnOptions(f =>
							{
								Assert.Equal(account.Name, ((IUser)OptionsUi.Find<ListView>(f, "listViewUsers").SelectedItems[0].Tag).Name.Split('\\').Last());
								Assert.Equal("Operators", OptionsUi.Find<ComboBox>(f, "comboSelectUserGroup").Text);
								Assert.Equal(linkedOnly + 1, OptionsUi.Find<ListView>(f, "listViewUsers").Items.Count);
								OptionsUi.Find<TextBox>(f, "textDisplayName").Text = "Updated Name";
								OptionsUi.Find<TextBox>(f, "textEmail").Text = "updated@example.invalid";
								Assert.True(OptionsUi.Find<Button>(f, "buttonChangeUser").Enabled);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonChangeUser"));
							}),
							() => server.Passport.Users.Any(u => u.Name == linked && u.FullName == "Updated Name" && u.Email == "updated@example.invalid"),
							OptionsUi.OnOptions(f =>
							{
								// The old VistaNET accounts (admin, operator, viewer) show only on request.
								OptionsUi.Click(OptionsUi.Find<CheckBox>(f, "checkShowOldUsers"));
							}),
							OptionsUi.OnOptions(f =>
							{
								var names = OptionsUi.Find<ListView>(f, "listViewUsers").Items.Cast<ListViewItem>().Select(i => ((IUser)i.Tag).Name).ToList();
								Assert.Contains("admin", names);
								Assert.Equal(server.Passport.Users.Count(), names.Count);
								var list = OptionsUi.Find<ListView>(f, "listViewUsers");
								list.Items.Cast<ListViewItem>().Single(i => ((IUser)i.Tag).Name == linked).Selected = true;
								OptionsUi.Click(OptionsUi.Find<Button>(f, "buttonDeleteUser"));
							}),
							() => !server.Passport.Users.Any(u => u.Name == linked),
							OptionsUi.CloseOptions());
					}
				}
			});
		}

		[Fact]
		public void GroupsTabAddsGroupSetsPermissionsAddsRestrictionPrintsAndDeletes()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					var server = OptionsUi.Connect(log);
					OptionsUi.LogInBehindLicenceCheck(server);
					var node = server.NetworkByType(PathType.SonetSdh).Rings()[0].Nodes()[0];
					uint servType = server.UnitTypes.Single(t => t.Value == "SERV").Key;
					Func<IUserGroup> testers = () => server.Passport.UserGroups.SingleOrDefault(g => g.Name == "Testers");
					var messages = new List<string>();
					using (var engine = OptionsUi.Engine(server))
					{
						OptionsUi.Run(() => engine.ShowOptions(OptionsForm.OptionsTabs.Groups),
							OptionsUi.OnOptions(f => OptionsUi.Click(OptionsUi.Find<Button>(f, "AddGroupButton"))),
							OptionsUi.On<TextInputBox>(t =>
							{
								t.Result = "Testers";
								OptionsUi.Close(t, DialogResult.OK);
							}),
							() => testers() != null,
							OptionsUi.OnOptions(f =>
							{
								Assert.Equal("Testers", OptionsUi.Find<ComboBox>(f, "comboGroups").Text);
								// The discovery box asks SessionDlg for a session itself, whose PIN check
								// refuses on the stand-in (no PIN is bound): the right stays unset.
								var box = OptionsUi.Find<CheckBox>(f, "LocalDiscovCheckBox");
								box.BeginInvoke(new Action(() => box.Checked = true));
							}),
							() => OptionsUi.AnswerMessage(DialogResult.OK, messages),
							OptionsUi.OnOptions(f =>
							{
								// SERV units on the first node of the SONET network.
								OptionsUi.Find<ListView>(f, "UnitTypesListView").Items.Cast<ListViewItem>().Single(i => i.Text == "SERV").Checked = true;
								var tree = OptionsUi.Get<TreeView>(f, "TreeView");
								tree.Nodes[0].Nodes[0].Nodes.Cast<System.Windows.Forms.TreeNode>().Single(n => (ulong)n.Tag == node.ID()).Checked = true;
								Assert.True(OptionsUi.Find<Button>(f, "btnSave").Enabled);
								OptionsUi.Click(OptionsUi.Find<Button>(f, "btnSave"));
							}),
							() => testers().WritePermissions.Any(),
							OptionsUi.OnOptions(f =>
							{
								Assert.False(testers().CanDiscover);
								Assert.Equal(new[] { new WritePermission { UnitType = servType, NodeID = node.ID() } }, testers().WritePermissions.ToArray());
								// Add a restriction: every unit type on local access.
								var item = OptionsUi.Get<TreeView>(f, "TreeView").ContextMenuStrip.Items[0];
								item.Owner.BeginInvoke(new Action(() => item.PerformClick()));
							}),
							OptionsUi.On<AddRestrictionDlg>(d =>
							{
								OptionsUi.Get<RadioButton>(d, "rbLocal").Checked = true;
								OptionsUi.Get<RadioButton>(d, "rbAllUnits").Checked = true;
								OptionsUi.Close(d, DialogResult.OK);
							}),
							() => testers().WritePermissions.Count() == 2,
							OptionsUi.OnOptions(f =>
							{
								Assert.Contains(new WritePermission { UnitType = 0, NodeID = NodeID.Pack(PathType.Local, 0, 0) }, testers().WritePermissions);

								// Print the permissions as btnPrint_Click does after the printer is chosen.
								using (var bitmap = new Bitmap(850, 1100))
								using (var g = Graphics.FromImage(bitmap))
								{
									var page = new PrintPageEventArgs(g, new Rectangle(50, 50, 750, 1000), new Rectangle(0, 0, 850, 1100), null);
									typeof(OptionsForm).GetField("m_PageCounter", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(f, 0);
									typeof(OptionsForm).GetField("m_CurrentPrintIndex", BindingFlags.Instance | BindingFlags.NonPublic).SetValue(f, 0);
									typeof(OptionsForm).GetMethod("PrintPage", BindingFlags.Instance | BindingFlags.NonPublic).Invoke(f, new object[] { f, page });
									Assert.False(page.HasMorePages);
									Assert.Equal(2, OptionsUi.Get<int>(f, "m_CurrentPrintIndex"));
									Assert.Equal(1, OptionsUi.Get<int>(f, "m_PageCounter"));
								}
								OptionsUi.Click(OptionsUi.Find<Button>(f, "DelGroupButton"));
							}),
							() => testers() == null,
							OptionsUi.CloseOptions());

						Assert.Contains("PIN code for this license has expired", messages.Single());
					}
				}
			});
		}
	}
}
