// The login dialogs: SessionDlg on the service
// stand-in. The stand-in binds no licence PIN, so SessionDlg's PIN check refuses every login; the
// login dialog itself is run behind that check, as GetSessionID shows it after its checks.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using Xunit;

namespace VALREVEX.Tests.Client
{
	[Collection("Client UI")]
	public class OptionsLoginTests
	{
		const string SessionRegKey = "HKEY_CURRENT_USER\\Software\\ExampleVendor\\VistaNET\\SessionDlg";

		[Fact]
		public void LoginIsRefusedWhileNoLicencePinIsBound()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var log = new TextLogProvider(null))
				{
					using (var admin = OptionsUi.Connect(log))
						OptionsUi.LogInBehindLicenceCheck(admin);
					using (var server = OptionsUi.Connect(log))
					using (var dlg = new SessionDlg(server))
					{
						var messages = new List<string>();
						int id = -1;
						OptionsUi.Run(() => id = dlg.GetSessionID(SessionType.Admin),
							() => OptionsUi.AnswerMessage(DialogResult.OK, messages));
						Assert.Equal(0, id);
						Assert.Contains("PIN code for this license has expired", messages.Single());
						Assert.Equal(0, server.SessionID);
					}
				}
			});
		}

		/// <summary>
		/// The PIN dialog as SessionDlg shows it in its PIN loop (reached only while a PIN can still be
		/// bound, which the stand-in's licence never allows): OK waits for a PIN, and the PIN typed
		/// comes back without its blanks.
		/// </summary>
		[Fact]
		public void PinDialogGivesBackTheTypedPin()
		{
			OptionsUi.OnUiThread(() =>
			{
				using (var p = new PinDialog())
				{
					p.StartPosition = FormStartPosition.CenterParent;
					var result = DialogResult.None;
					OptionsUi.Run(() => result = p.ShowDialog(), OptionsUi.On<PinDialog>(d =>
					{
						var ok = OptionsUi.Find<Button>(d, "buttonOK");
						Assert.False(ok.Enabled);
						OptionsUi.Find<TextBox>(d, "textPIN").Text = " 1234-5678 ";
						Assert.True(ok.Enabled);
						OptionsUi.Click(ok);
					}));
					Assert.Equal(DialogResult.OK, result);
					Assert.Equal("1234-5678", p.PIN);
				}
			});
		}

		[Fact]
		public void LoginDialogOpensLocalAccountSessionAtItsGroupsLevel()
		{
			OptionsUi.OnUiThread(() =>
			{
				var other = LocalAccounts.Find("").First(a => a.Name != Environment.UserName);
				using (var log = new TextLogProvider(null))
				{
					using (var admin = OptionsUi.Connect(log))
					using (var server = OptionsUi.Connect(log))
					using (var dlg = new SessionDlg(server))
					{
						// Another account of this machine, linked as an operator.
						int sid = OptionsUi.LogInBehindLicenceCheck(admin);
						var wizUser = new SelectUserWizard.WizUser { AccountName = other.Name, Domain = Environment.MachineName, Displayname = other.Name, LogonType = "NT", Email = "" };
						IUser added;
						Assert.Equal(SelectUserWizard.AddUserResult.Success, SelectUserWizard.AddUserToSystem(out added, admin, sid, wizUser, "Operators"));

						Action<string> login = user =>
						{
							OptionsUi.Run(() => Assert.Equal(DialogResult.OK, dlg.ShowDialog()),
								OptionsUi.On<SessionDlg>(d => OptionsUi.Click(OptionsUi.Find<Button>(d, "buttonChangeDomain"))),
								OptionsUi.On<SessionDlgSelectLocation>(l =>
								{
									l.radioOtherNetwork.Checked = true;
									l.textCustom.Text = "OTHERDOMAIN";
									OptionsUi.Close(l, DialogResult.OK);
								}),
								OptionsUi.On<SessionDlg>(d =>
								{
									Assert.Equal("OTHERDOMAIN", OptionsUi.Find<Label>(d, "labelLocation").Text);
									Assert.Equal(SessionDlg.SelectDomainType.OtherNetworkDomain, d.curSelectDomainType);
									OptionsUi.Click(OptionsUi.Find<Button>(d, "buttonChangeDomain"));
								}),
								OptionsUi.On<SessionDlgSelectLocation>(l =>
								{
									Assert.Equal("OTHERDOMAIN", l.textCustom.Text);
									l.radioCurrentComputer.Checked = true;
									OptionsUi.Close(l, DialogResult.OK);
								}),
								OptionsUi.On<SessionDlg>(d =>
								{
									Assert.Equal(Environment.MachineName, OptionsUi.Find<Label>(d, "labelLocation").Text);
									OptionsUi.Find<TextBox>(d, "UserBox").Text = user;
									OptionsUi.Find<TextBox>(d, "PasswordBox").Text = "password";
									OptionsUi.Click(OptionsUi.Find<Button>(d, "OkButton"));
								}));
						};

						login(Environment.UserName);
						Assert.Equal(SessionDlg.SelectDomainType.CurrentComputer, dlg.curSelectDomainType);
						Assert.Equal(0, Convert.ToInt32(Microsoft.Win32.Registry.GetValue(SessionRegKey, "SelectDomainType", -1)));
						Assert.Equal(Environment.MachineName, Microsoft.Win32.Registry.GetValue(SessionRegKey, "LogonDomain", ""));
						// What GetSessionID does with the dialog's values after its checks.
						var session = server.CreateConfigSession(dlg.curLogonDomain, Environment.UserName, "password", 3600);
						Assert.Equal(0, session.Item2);
						Assert.Equal(SessionType.Admin, dlg.GetSessionType(session.Item1));
						Assert.Equal(session.Item1, dlg.GetSessionID(SessionType.Admin, false));

						login(other.Name);
						session = server.CreateConfigSession(dlg.curLogonDomain, other.Name, "password", 3600);
						Assert.Equal(SessionType.PowerUser, dlg.GetSessionType(session.Item1));
						Assert.Equal(0, dlg.GetSessionID(SessionType.Admin, false));

						admin.Passport.DeleteUser(added.ID, sid);
					}
				}
			});
		}
	}
}
