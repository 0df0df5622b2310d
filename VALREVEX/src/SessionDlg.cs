/*
 * Shows a login dialog that gets a configuration session of a required rank from an IServer. The
 * static GetSessionID reuses the server's current session ID and builds a dialog only when that ID
 * is 0. The instance overloads first go through a linked-account upgrade when no linked admin
 * exists: a PIN prompt, an old-style admin login, and adding admins through SelectUserWizard. They
 * then show this form in a loop, calling CreateConfigSession until the session type ranks high
 * enough. The domain choice is read from the registry when the form is shown and written back on
 * OK. User names and the expiry time are saved after a successful login.
 */
using System;
using System.Collections.Generic;
using System.Data;
using System.Linq;
using System.Diagnostics;
using System.Drawing;
using System.Text;
using System.Text.RegularExpressions;
using System.Windows.Forms;
using System.Runtime.InteropServices;
using Microsoft.Win32;

using VALREVEX;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;
using VE = VALREVEX.Service.Extensions;

namespace VALREVEX
{
	public class SessionDlg : System.Windows.Forms.Form
	{
		/// <summary>
		/// Holds only the domain selection type and domain name, read in SessionDlg_Shown and
		/// written in OkButton_Click; the user names and times go through Registry.Login instead.
		/// </summary>
		const string SessionRegKey = "HKEY_CURRENT_USER\\Software\\ExampleVendor\\VistaNET\\SessionDlg";
		/// <summary>
		/// Every session query and session creation goes through this server; Dispose sets it to
		/// null.
		/// </summary>
		IServer m_H7System = null;
		/// <summary>
		/// Upper limit for the hours box, enforced by both hExpireBox handlers and saved back in
		/// SaveUserName.
		/// </summary>
		ulong m_MaxSessionHours = 9;
		System.Resources.ResourceManager LocRM = null;
		/// <summary>
		/// Created in the constructor and disposed in Dispose.
		/// </summary>
		PswChangeDlg m_PswChange = null;
		public enum LogonType { AD = 0, NT = 1 };
		/// <summary>
		/// Stored in the registry as its int value, so 0 is CurrentComputer, 1 CurrentNetworkDomain
		/// and 2 OtherNetworkDomain.
		/// </summary>
		public enum SelectDomainType { CurrentComputer, CurrentNetworkDomain, OtherNetworkDomain };
		/// <summary>
		/// Last admin and user login names, used to prefill UserBox; they are updated only after a
		/// linked login.
		/// </summary>
		string m_Admin, m_User;
		System.Windows.Forms.Label labelLocationLabel;
		System.Windows.Forms.Label labelLocation;
		System.Windows.Forms.Button buttonChangeDomain;
		/// <summary>
		/// Set by hExpireBox_ValueChanged, then read and cleared by OkButton_Click.
		/// </summary>
		bool m_RecordExpiryTimeChange;
		/// <summary>
		/// Stays 0 when no expiry time is stored, so any hours value above 9 counts as a change.
		/// </summary>
		ulong m_OldExpiryHours;
		System.Windows.Forms.Button OkButton;
		System.Windows.Forms.Label Label1;
		System.Windows.Forms.Label Label2;
		System.Windows.Forms.TextBox UserBox;
		System.Windows.Forms.TextBox PasswordBox;
		System.Windows.Forms.TextBox SessionMsgBox;
		System.Windows.Forms.Label Label5;
		System.Windows.Forms.Label Label4;
		System.Windows.Forms.NumericUpDown hExpireBox;
		System.Windows.Forms.NumericUpDown mExpireBox;
		System.Windows.Forms.Label Label3;
		System.Windows.Forms.Button ResetButton;
		System.Windows.Forms.ToolTip ToolTip1;
		System.ComponentModel.IContainer components;
		/// <summary>
		/// Created on the first upgrade that needs it and reused after that.
		/// </summary>
		SelectUserWizard suWiz;
		/// <summary>
		/// Created on the first Change Domain click and reused, so its controls keep their last
		/// state between clicks.
		/// </summary>
		SessionDlgSelectLocation selectLocDlg;

		/// <summary>
		/// Loads saved names and the expiry time from Registry.Login into the controls and
		/// localizes the labels; a registry failure is swallowed and the field defaults stay.
		/// </summary>
		public SessionDlg(global::VALREVEX.Service.Data.IServer H7)
		{
			InitializeComponent();
			m_PswChange = new PswChangeDlg();
			m_H7System = H7;

			LocRM = new System.Resources.ResourceManager("VALREVEX.strings", typeof(SessionDlg).Assembly);

			// Stays 0 when the registry read throws, leaving the designer defaults of 0 hours and
			// 30 minutes.
			UInt32 expireTime = 0;
			try
			{
				m_Admin = global::VALREVEX.Registry.Login.Admin;
				m_User = global::VALREVEX.Registry.Login.User;
				expireTime = global::VALREVEX.Registry.Login.Time;
				m_MaxSessionHours = global::VALREVEX.Registry.Login.MaxSessionHours;

				// The registry's maximum is overridden right away: 9999 hours on a 24/7 PC,
				// otherwise 9. A registry failure skips this and leaves the field default of 9.
				var is247 = m_H7System != null ? m_H7System.ThisIs247PC : false;

				m_MaxSessionHours = is247 ? 9999UL : 9UL;
			}
			catch
			{
			}

			if (expireTime > 0)
			{
				// expireTime is stored in seconds; e.g. 9000 shows as 2 hours and (9000 - 7200) /
				// 60 = 30 minutes.
				m_OldExpiryHours = expireTime / 3600;
				hExpireBox.Text = m_OldExpiryHours.ToString();
				mExpireBox.Text = ((expireTime - hExpireBox.Value * 3600) / 60).ToString();
			}

			// Focus starts in the password box, since the user name is usually prefilled later.
			PasswordBox.Text = "";
			PasswordBox.Select();

			// Localized strings replace the designer's English text.
			Label1.Text = LocRM.GetString("User");
			Label2.Text = LocRM.GetString("Password");
			ResetButton.Text = LocRM.GetString("ButtonCancel");
			Label5.Text = LocRM.GetString("hours");
			Label4.Text = LocRM.GetString("minutes");
			Label3.Text = LocRM.GetString("OpenFor");
			this.Text = LocRM.GetString("SessionDlg");
		}

		/// <summary>
		/// Releases the designer container and the password-change dialog, then drops the server
		/// reference.
		/// </summary>
		protected override void Dispose(bool disposing)
		{
			if (disposing)
			{
				if (components != null)
				{
					components.Dispose();
					components = null;
				}
				if (m_PswChange != null)
				{
					m_PswChange.Dispose();
					m_PswChange = null;
				}
				m_H7System = null;
			}
			base.Dispose(disposing);
		}

		/// <summary>
		/// Designer layout. Besides placement, it wires the OK, Change Domain, hours, Load and
		/// Shown handlers. OkButton carries DialogResult.OK, so OkButton_Click runs and then
		/// ShowDialog returns OK; Enter and Escape map to OK and Cancel.
		/// </summary>
		private void InitializeComponent()
		{
			components = new System.ComponentModel.Container();
			System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(SessionDlg));
			this.Label1 = new System.Windows.Forms.Label();
			this.Label2 = new System.Windows.Forms.Label();
			this.UserBox = new System.Windows.Forms.TextBox();
			this.PasswordBox = new System.Windows.Forms.TextBox();
			this.OkButton = new System.Windows.Forms.Button();
			this.ResetButton = new System.Windows.Forms.Button();
			this.SessionMsgBox = new System.Windows.Forms.TextBox();
			this.Label5 = new System.Windows.Forms.Label();
			this.hExpireBox = new System.Windows.Forms.NumericUpDown();
			this.mExpireBox = new System.Windows.Forms.NumericUpDown();
			this.Label4 = new System.Windows.Forms.Label();
			this.Label3 = new System.Windows.Forms.Label();
			this.ToolTip1 = new System.Windows.Forms.ToolTip(this.components);
			this.labelLocationLabel = new System.Windows.Forms.Label();
			this.labelLocation = new System.Windows.Forms.Label();
			this.buttonChangeDomain = new System.Windows.Forms.Button();
			((System.ComponentModel.ISupportInitialize)(this.hExpireBox)).BeginInit();
			((System.ComponentModel.ISupportInitialize)(this.mExpireBox)).BeginInit();
			this.SuspendLayout();
			// 
			// Label1
			// 
			this.Label1.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label1.Location = new System.Drawing.Point(12, 33);
			this.Label1.Name = "Label1";
			this.Label1.Size = new System.Drawing.Size(108, 22);
			this.Label1.TabIndex = 0;
			this.Label1.Text = "User";
			// 
			// Label2
			// 
			this.Label2.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label2.Location = new System.Drawing.Point(12, 55);
			this.Label2.Name = "Label2";
			this.Label2.Size = new System.Drawing.Size(108, 22);
			this.Label2.TabIndex = 1;
			this.Label2.Text = "Password";
			// 
			// UserBox
			// 
			this.UserBox.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
						| System.Windows.Forms.AnchorStyles.Right)));
			this.UserBox.BackColor = System.Drawing.Color.White;
			this.UserBox.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.UserBox.ForeColor = System.Drawing.Color.Navy;
			this.UserBox.Location = new System.Drawing.Point(126, 29);
			this.UserBox.MaxLength = 64;
			this.UserBox.Name = "UserBox";
			this.UserBox.Size = new System.Drawing.Size(226, 21);
			this.UserBox.TabIndex = 1;
			// 
			// PasswordBox
			// 
			this.PasswordBox.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left)
						| System.Windows.Forms.AnchorStyles.Right)));
			this.PasswordBox.BackColor = System.Drawing.Color.White;
			this.PasswordBox.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.PasswordBox.ForeColor = System.Drawing.Color.Navy;
			this.PasswordBox.Location = new System.Drawing.Point(126, 53);
			this.PasswordBox.MaxLength = 64;
			this.PasswordBox.Name = "PasswordBox";
			this.PasswordBox.PasswordChar = '*';
			this.PasswordBox.Size = new System.Drawing.Size(226, 21);
			this.PasswordBox.TabIndex = 2;
			// 
			// OkButton
			// 
			this.OkButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
			this.OkButton.BackColor = System.Drawing.SystemColors.Control;
			this.OkButton.DialogResult = System.Windows.Forms.DialogResult.OK;
			this.OkButton.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.OkButton.Location = new System.Drawing.Point(222, 181);
			this.OkButton.Name = "OkButton";
			this.OkButton.Size = new System.Drawing.Size(63, 24);
			this.OkButton.TabIndex = 4;
			this.OkButton.Text = "OK";
			this.OkButton.UseVisualStyleBackColor = false;
			this.OkButton.Click += new System.EventHandler(this.OkButton_Click);
			// 
			// ResetButton
			// 
			this.ResetButton.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
			this.ResetButton.BackColor = System.Drawing.SystemColors.Control;
			this.ResetButton.DialogResult = System.Windows.Forms.DialogResult.Cancel;
			this.ResetButton.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.ResetButton.Location = new System.Drawing.Point(292, 181);
			this.ResetButton.Name = "ResetButton";
			this.ResetButton.Size = new System.Drawing.Size(60, 24);
			this.ResetButton.TabIndex = 5;
			this.ResetButton.Text = "Cancel";
			this.ResetButton.UseVisualStyleBackColor = false;
			// 
			// SessionMsgBox
			// 
			this.SessionMsgBox.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom)
						| System.Windows.Forms.AnchorStyles.Left)
						| System.Windows.Forms.AnchorStyles.Right)));
			this.SessionMsgBox.BackColor = System.Drawing.SystemColors.Control;
			this.SessionMsgBox.Font = new System.Drawing.Font("Tahoma", 8.25F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.SessionMsgBox.ForeColor = System.Drawing.Color.Navy;
			this.SessionMsgBox.Location = new System.Drawing.Point(16, 113);
			this.SessionMsgBox.Multiline = true;
			this.SessionMsgBox.Name = "SessionMsgBox";
			this.SessionMsgBox.Size = new System.Drawing.Size(336, 62);
			this.SessionMsgBox.TabIndex = 0;
			this.SessionMsgBox.TabStop = false;
			// 
			// Label5
			// 
			this.Label5.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label5.Location = new System.Drawing.Point(187, 86);
			this.Label5.Name = "Label5";
			this.Label5.Size = new System.Drawing.Size(40, 21);
			this.Label5.TabIndex = 14;
			this.Label5.Text = "hours";
			this.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// hExpireBox
			// 
			this.hExpireBox.BackColor = System.Drawing.Color.White;
			this.hExpireBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.hExpireBox.ForeColor = System.Drawing.Color.Navy;
			this.hExpireBox.Location = new System.Drawing.Point(126, 86);
			this.hExpireBox.Maximum = new decimal(new int[] {
            1569325055,
            23283064,
            0,
            0});
			this.hExpireBox.Name = "hExpireBox";
			this.hExpireBox.Size = new System.Drawing.Size(57, 21);
			this.hExpireBox.TabIndex = 13;
			this.hExpireBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.ToolTip1.SetToolTip(this.hExpireBox, "value can be between 0 and 9");
			this.hExpireBox.ValueChanged += new System.EventHandler(this.hExpireBox_ValueChanged);
			this.hExpireBox.Validating += new System.ComponentModel.CancelEventHandler(this.hExpireBox_Validating);
			// 
			// mExpireBox
			// 
			this.mExpireBox.BackColor = System.Drawing.Color.White;
			this.mExpireBox.Font = new System.Drawing.Font("Microsoft Sans Serif", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.mExpireBox.ForeColor = System.Drawing.Color.Navy;
			this.mExpireBox.Location = new System.Drawing.Point(233, 86);
			this.mExpireBox.Maximum = new decimal(new int[] {
            59,
            0,
            0,
            0});
			this.mExpireBox.Name = "mExpireBox";
			this.mExpireBox.Size = new System.Drawing.Size(57, 21);
			this.mExpireBox.TabIndex = 12;
			this.mExpireBox.TextAlign = System.Windows.Forms.HorizontalAlignment.Right;
			this.ToolTip1.SetToolTip(this.mExpireBox, "value can be between 0 and 59");
			this.mExpireBox.Value = new decimal(new int[] {
            30,
            0,
            0,
            0});
			// 
			// Label4
			// 
			this.Label4.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label4.Location = new System.Drawing.Point(288, 90);
			this.Label4.Name = "Label4";
			this.Label4.Size = new System.Drawing.Size(66, 16);
			this.Label4.TabIndex = 10;
			this.Label4.Text = "minutes";
			this.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// Label3
			// 
			this.Label3.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.Label3.Location = new System.Drawing.Point(47, 86);
			this.Label3.Name = "Label3";
			this.Label3.Size = new System.Drawing.Size(100, 21);
			this.Label3.TabIndex = 15;
			this.Label3.Text = "Open for";
			this.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
			// 
			// labelLocationLabel
			// 
			this.labelLocationLabel.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.labelLocationLabel.Location = new System.Drawing.Point(12, 9);
			this.labelLocationLabel.Name = "labelLocationLabel";
			this.labelLocationLabel.Size = new System.Drawing.Size(108, 19);
			this.labelLocationLabel.TabIndex = 16;
			this.labelLocationLabel.Text = "Domain";
			// 
			// labelLocation
			// 
			this.labelLocation.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.labelLocation.Location = new System.Drawing.Point(123, 8);
			this.labelLocation.Name = "labelLocation";
			this.labelLocation.Size = new System.Drawing.Size(229, 18);
			this.labelLocation.TabIndex = 17;
			this.labelLocation.Text = "DOMAINNAME";
			// 
			// buttonChangeDomain
			// 
			this.buttonChangeDomain.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
			this.buttonChangeDomain.BackColor = System.Drawing.SystemColors.Control;
			this.buttonChangeDomain.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.buttonChangeDomain.Location = new System.Drawing.Point(15, 181);
			this.buttonChangeDomain.Name = "buttonChangeDomain";
			this.buttonChangeDomain.Size = new System.Drawing.Size(141, 24);
			this.buttonChangeDomain.TabIndex = 18;
			this.buttonChangeDomain.Text = "Change Domain...";
			this.buttonChangeDomain.UseVisualStyleBackColor = false;
			this.buttonChangeDomain.Click += new System.EventHandler(this.buttonChangeDomain_Click);
			// 
			// SessionDlg
			// 
			this.AcceptButton = this.OkButton;
			this.AutoScaleBaseSize = new System.Drawing.Size(6, 15);
			this.CancelButton = this.ResetButton;
			this.ClientSize = new System.Drawing.Size(365, 214);
			this.ControlBox = false;
			this.Controls.Add(this.buttonChangeDomain);
			this.Controls.Add(this.labelLocation);
			this.Controls.Add(this.labelLocationLabel);
			this.Controls.Add(this.OkButton);
			this.Controls.Add(this.Label1);
			this.Controls.Add(this.ResetButton);
			this.Controls.Add(this.SessionMsgBox);
			this.Controls.Add(this.Label2);
			this.Controls.Add(this.UserBox);
			this.Controls.Add(this.Label5);
			this.Controls.Add(this.PasswordBox);
			this.Controls.Add(this.hExpireBox);
			this.Controls.Add(this.mExpireBox);
			this.Controls.Add(this.Label3);
			this.Controls.Add(this.Label4);
			this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
			this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
			this.Icon = ((System.Drawing.Icon)(resources.GetObject("$this.Icon")));
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.Name = "SessionDlg";
			this.ShowInTaskbar = false;
			this.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent;
			this.Text = "Login";
			this.Load += new System.EventHandler(this.SessionDlg_Load);
			this.Shown += new System.EventHandler(this.SessionDlg_Shown);
			((System.ComponentModel.ISupportInitialize)(this.hExpireBox)).EndInit();
			((System.ComponentModel.ISupportInitialize)(this.mExpireBox)).EndInit();
			this.ResumeLayout(false);
			this.PerformLayout();
		}

		/// <summary>
		/// Ranks a session as Admin, then PowerUser (discover-enabled), otherwise ViewOnly.
		/// </summary>
		public SessionType GetSessionType(int SessionID)
		{
			// Admin is tested first, so a session that is both admin and discover-enabled reports
			// Admin; None is never returned from here.
			SessionType st = SessionType.None;
			if (m_H7System.IsAdminSession(SessionID))
			{
				st = SessionType.Admin;
				return st;
			}
			if (m_H7System.IsDiscoverEnabledSession(SessionID))
			{
				st = SessionType.PowerUser;
				return st;
			}
			st = SessionType.ViewOnly;
			return st;
		}

		//-------------------------------------------------------
		public static int GetSessionID(global::VALREVEX.Service.Data.IServer H7System, SessionType Type)
		{
			// Stays 0 when the server is null, when a call throws, or when the login is not
			// completed.
			int sID = 0;
			try
			{
				if (H7System != null)
				{
					// A nonzero current session is returned as it is, without checking its type
					// against Type.
					sID = H7System.SessionID;
					if (sID == 0)
					{
						SessionDlg sDlg = new SessionDlg(H7System);
						sID = sDlg.GetSessionID(Type);
					}
				}
			}
			catch
			{
			}

			return sID;
		}

		//-------------------------------------------------------
		public int GetSessionID(SessionType st)
		{
			// Licence warning errors are ignored so the login can still go ahead.
			try
			{
				if (m_H7System != null && m_H7System.Passport != null)
				{
					VE.PassportExtensions.ShowLicenceExpiryWarning(m_H7System.Passport);
				}
			}
			catch
			{
			}

			// This overload always shows the dialog and requires a linked-account login.
			return GetSessionID(st, true, true);
		}

		//-------------------------------------------------------
		public int GetSessionID(SessionType st, bool showDlg, bool linkedUser = true)
		{
			// Only bSessionCreated decides the result; addedUsers records users created during an
			// upgrade so they can be deleted if the final linked login never succeeds.
			bool bSessionCreated = false;
			int NewSessionID = 0;
			int NewUserSessionID = 0;
			// Holds the PIN accepted in this call; it is then prefilled as the password in the
			// login loop.
			string passw = "";
			List<IUser> addedUsers = new List<IUser>();
			try
			{
				if (m_H7System != null && m_H7System.Passport != null)
				{
					// Starts from the server's current session, whose type decides whether any
					// dialog is needed.
					NewSessionID = m_H7System.SessionID;
					SessionType t = GetSessionType(NewSessionID);

					SessionMsgBox.BackColor = SystemColors.Control;
					SessionMsgBox.Text = "";

					if (!showDlg)
					{
						// Without the dialog, the current session is returned only if its type
						// ranks at least the requested one; this relies on the SessionType enum
						// being ordered by privilege.
						return ((int)t < (int)st) ? 0 : NewSessionID;
					}

					// True when at least one user in an admin group is a linked account; the whole
					// upgrade path turns on this.
					bool hasLinkedUser = m_H7System.Passport.Users.Any((u) => m_H7System.Passport.IsAdmin(u.GroupID) && u.IsLinkedAccount());
					// upgradeNow stays fixed for the rest of the call, while upgradingNow is
					// cleared once a PIN has been accepted.
					bool upgradeNow = linkedUser && !hasLinkedUser;
					bool upgradingNow = upgradeNow;

					// A linked admin already exists, so the old non-linked login is refused
					// outright.
					if (hasLinkedUser && !linkedUser)
					{
						return 0;
					}

					// The first linked login after an upgrade: Yes continues into the PIN and
					// add-admin path, No registers a sync host and returns 0, Cancel returns 0.
					if (upgradeNow)
					{
						DialogResult r = MessageBox.Show("For increased security, it is now required to login "
							+ "to VistaNET via user credentials linked to an Active Directory or Local Windows account. "
							+ "You must either add an administrator account or synchronize to an upgraded VistaNET computer."
							+ System.Environment.NewLine + System.Environment.NewLine 
							+ "Are you an administrator?" + System.Environment.NewLine + System.Environment.NewLine
							+ "YES - Add and administer users (for Administrators)."
							+ System.Environment.NewLine + System.Environment.NewLine
							+ "NO - Synchronize to a trusted VistaNET service (for Users).", "VistaNET Upgrade",
							MessageBoxButtons.YesNoCancel);

						switch (r)
						{
							case DialogResult.No:
								TextInputBox tb = new TextInputBox();
								tb.Prompt = "IP/Hostname:";
								tb.Title = "Synchronize to Host";
								tb.AllowBlank = false;
								if (tb.ShowDialog() == DialogResult.OK)
								{
									bool ok = true;
									// Add synchro host
									try
									{
										// The peer list is reassigned with the new host appended
										// to the existing entries.
										m_H7System.Synchro.RemotePeers = m_H7System.Synchro.RemotePeers.Concat(new string[] { tb.Result });
									}
									catch (Exception ex)
									{
										ok = false;
										MessageBox.Show("Could not add host " + tb.Result + " (" + ex.Message + ")", "VistaNET Upgrade");
									}

									if (ok)
									{
										// Toggling VSAConnected off and on presumably reconnects
										// with the new peer list; DoEvents lets the UI process
										// messages between the two steps.
										Application.DoEvents();
										m_H7System.VSAConnected = false;
										Application.DoEvents();
										m_H7System.VSAConnected = true;

										MessageBox.Show("Added host " + tb.Result + ". Synchronization may take several minutes.", "VistaNET Upgrade");
									}
								}
								return 0;

							case DialogResult.Yes: // OK, do upgrade
								break;

							default:
								return 0;
						}
					}

					// Loops until a PIN is accepted. upgradingNow forces at least one prompt
					// during an upgrade even when a valid PIN is already bound; a rejected PIN
					// sets passw to "" and prompts again.
					while (!m_H7System.Passport.HasValidLicensePIN || upgradingNow)
					{
						// Checked before every prompt, so an expired PIN ends the call with 0 even
						// while the loop is retrying.
						if (VE.PassportExtensions.PinExpiryDate(m_H7System.Passport) < DateTime.Now)
						{
							MessageBox.Show("The PIN code for this license has expired.  Please either obtain a new license or synchronize using VSA with an already validated system.");
							return 0;
						}

						// Need to bind a valid license
						PinDialog p = new PinDialog();
						p.StartPosition = FormStartPosition.CenterParent;
						if (p.ShowDialog() == DialogResult.OK)
						{
							try
							{
								passw = p.PIN;
								// Assigning the PIN is what validates it; a rejected PIN throws
								// and is handled below.
								m_H7System.Passport.LicensePIN = passw;
								upgradingNow = false;
							}
							catch (Exception ex)
							{
								passw = "";
								string s = ex.Message;
								// Removes the "(Exception from HRESULT: ...)" suffix so the PIN
								// error shows only the readable message.
								s = Regex.Replace(s, "[(]Exception from HRESULT:.*[)]", "");
								MessageBox.Show(s, "Invalid PIN");
							}
						}
						else
						{
							return 0;
						}
					
					} // while

					if (upgradeNow)
					{
						MessageBox.Show("You must login with your existing administrator account." + System.Environment.NewLine + System.Environment.NewLine +
							"If this is a new installation, the login is \"administrator\" and the password is your PIN.", "VistaNET Upgrade");

						// Get session w/ Pin password
						NewUserSessionID = GetSessionID(SessionType.Admin, true, false);
						if (NewUserSessionID == 0)
							return 0;

						string groupName;
						try
						{
							// Added users go into the first admin group; First throws
							// InvalidOperationException when none exists, which is handled as a
							// damaged database.
							groupName = m_H7System.Passport.UserGroups.First((g) => m_H7System.Passport.IsAdmin(g.ID)).Name;
						}
						catch (InvalidOperationException ioe)
						{
							string e = "Error: No admin groups found. This may indicate a corrupted database. [" + ioe.Message + "]";
							MessageBox.Show(e, "VistaNET Upgrade");
							m_H7System.LogFile.WriteEntry(e, EventLogEntryType.Error);
							Static.ExDebugInfo(ioe);
							m_H7System.KillConfigSession();
							return 0;
						}

						// The wizard is kept in a field, so a second upgrade attempt reuses the
						// same instance.
						if (suWiz == null)
						{
							suWiz = new SelectUserWizard(m_H7System);
						}
						suWiz.IntroTitle = "Create Admin User";
						// The group is fixed to the admin group found above, so every added user
						// becomes an admin.
						suWiz.AllowGroupSelection = false;

						bool addAdmins = true;
						// Select admins by search methods supported in SelectUserWizard
						if (suWiz.ShowDialog() != DialogResult.OK)
						{
							MessageBox.Show("You will not be able to login until adding an admin account or synchronizing.", "VistaNET Upgrade");
							addAdmins = false;
						}
						else if (suWiz.SelectedUsers.Count == 0)
						{
							MessageBox.Show("You selected no users. You will not be able to login until adding an admin account or synchronizing.", "VistaNET Upgrade");
							addAdmins = false;
						}

						if (!addAdmins)
						{
							m_H7System.KillConfigSession();
							return 0;
						}

						bool hasErrs = false;
						bool hasSucces = false;
						List<Tuple<string, string>> errs = new List<Tuple<string, string>>();
						// Add any users selected
						foreach (SelectUserWizard.WizUser us in suWiz.SelectedUsers)
						{
							IUser addedUser;
							// A null addedUser means failure, and r carries the reason shown to
							// the user; successes are kept so they can be rolled back on line 771.
							SelectUserWizard.AddUserResult r = SelectUserWizard.AddUserToSystem(out addedUser, m_H7System, NewUserSessionID, us, groupName);
							if (addedUser == null)
							{
								m_H7System.LogFile.WriteEntry("Could not add user: " + r.ToString(), EventLogEntryType.Error);
								hasErrs = true;
								errs.Add(Tuple.Create<string,string>(us.Displayname, r.ToString()));
							}
							else
							{
								m_H7System.LogFile.WriteEntry("Successfully added user " + us.Displayname, EventLogEntryType.Information);
								hasSucces = true;
								addedUsers.Add(addedUser);
							}
						}

						// At least one user was selected, so the message always lists successes,
						// failures or both.
						string m = "";
						if (hasSucces)
						{
							m += "Users successfully added: " + string.Join(", ", addedUsers.Select((u) => u.FullName)) + System.Environment.NewLine + System.Environment.NewLine;
						}

						if (hasErrs)
						{
							m += "Users could not be added: " + System.Environment.NewLine + 
								string.Join(System.Environment.NewLine, errs.Select((err) => err.Item1 + " (" + err.Item2 + ")"));
						}

						MessageBox.Show(m, "VistaNET Upgrade");

						// With no user added the upgrade cannot finish, so the PIN session is
						// killed.
						if (hasSucces)
						{
							MessageBox.Show("To finalize the upgrade, you now must login with one of the accounts added.", "VistaNET Upgrade");
						}
						else
						{
							m_H7System.KillConfigSession();
							return 0;
						}
					}

					// When canLogin is false the dialog is skipped, bSessionCreated stays false
					// and the rollback below runs.
					bool canLogin = true;

					if (linkedUser)
					{
						// Make sure new system has at least 1 admin account!
						if (!m_H7System.Passport.Users.Any((u) => m_H7System.Passport.IsAdmin(u.GroupID) && u.IsLinkedAccount()))
						{
							// no valid admin account!
							string e = "You cannot log into VistaNET until adding an admin account.";
							MessageBox.Show(e, "VistaNET Upgrade");
							m_H7System.LogFile.WriteEntry(e, EventLogEntryType.Error);
							canLogin = false;
						}
					}
				
					// An existing session of enough rank is reused without showing the login
					// dialog.
					bSessionCreated = NewSessionID > 0 && !((int)t < (int)st);
					if (!bSessionCreated)
					{
						// Continue normally

						if (canLogin)
						{
							// Retries until a session at least as privileged as requested exists;
							// cancelling the dialog breaks out with bSessionCreated still false.
							while (NewSessionID == 0 || (int)t < (int)st)
							{
								bSessionCreated = false;
								// A login error left in the box from an earlier attempt stays on
								// screen instead of being replaced by the role prompt.
								if (SessionMsgBox.Text == "")
								{
									ShowSessionTypeMessage(st);
								}

								// The name is prefilled from the last saved admin or user name,
								// depending on the requested rank.
								UserBox.Text = (st == SessionType.Admin ? m_Admin : m_User);

								if (!linkedUser)
								{
									UserBox.Text = "";
								}

								if (UserBox.Text == "")
									UserBox.Select();
								else
									PasswordBox.Select();
								// A PIN accepted above is prefilled as the password, matching the
								// first-install login where the password is the PIN.
								PasswordBox.Text = passw;

								// The domain controls appear only for linked logins, since only
								// CreateConfigSession takes a domain.
								labelLocation.Visible = linkedUser;
								labelLocationLabel.Visible = linkedUser;
								buttonChangeDomain.Visible = linkedUser;
								buttonChangeDomain.Enabled = linkedUser;

								// Cancel leaves the loop with bSessionCreated false, so a linked
								// login then goes through the rollback.
								if (ShowDialog() != DialogResult.OK)
									break;

								try
								{
									// The typed name is remembered only for linked logins, so the
									// old-style admin login never overwrites the saved names.
									if (linkedUser)
									{
										if (st == SessionType.Admin)
										{
											m_Admin = UserBox.Text;
										}
										else
										{
											m_User = UserBox.Text;
										}
									}
									// Seconds for the session lifetime, e.g. 2 h 30 min gives
									// 2*3600 + 30*60 = 9000.
									UInt32 expiredTime = (UInt32)(hExpireBox.Value * 3600 + mExpireBox.Value * 60);

									Tuple<int, int> retVal = null;
									if (linkedUser)
									{
										// curLogonDomain comes from SessionDlg_Shown or from the
										// Change Domain dialog.
										retVal = m_H7System.CreateConfigSession(curLogonDomain, UserBox.Text.Trim(), PasswordBox.Text, expiredTime);
										NewSessionID = retVal.Item1;
									}
									else
									{
										// The old-style login sends the password through
										// Static.GetPsw and takes no domain.
										NewSessionID = m_H7System.CreateConfigSessionOld(UserBox.Text.Trim(), Static.GetPsw(PasswordBox.Text), expiredTime);
									}

									// Item2 is an HRESULT returned by the linked login; nonzero
									// means failure, and its text goes in the message box while
									// the type check below still decides success.
									if (retVal != null && retVal.Item2 != 0)
									{
										// Some sort of error
										Marshal.GetExceptionForHR(retVal.Item2);
										SessionMsgBox.Text = GetLoginErrorMessage(retVal.Item2);
									}

									// The rank is checked again from the server, so a login can
									// succeed but still fall short of the requested type.
									t = GetSessionType(NewSessionID);
									if ((int)t >= (int)st)
									{
										bSessionCreated = true;
										// The registry is written only after a session of
										// sufficient rank exists.
										SaveUserName(st == SessionType.Admin);
									}
									else
									{
										// A login of too low a rank counts as failure, so the loop
										// keeps running.
										NewSessionID = 0;
										t = SessionType.None;

										ShowSessionTypeMessage(st);
									}
								}
								catch (Exception ex)
								{
									var cex = ex as COMException;
									SessionMsgBox.Text = ex.Message;
									if (cex != null)
									{
										// For COM errors the HRESULT is mapped to a friendlier
										// message than ex.Message.
										SessionMsgBox.Text = GetLoginErrorMessage(cex.ErrorCode);
									}

									// The light orange background marks an error and stays until
									// the next GetSessionID call resets it to Control.
									SessionMsgBox.BackColor = Color.FromArgb(0xFF, 0xE0, 0xC0);
									Static.ExDebugInfo(ex, m_H7System);
								}
							} // while
						} // if (canLogin)
					} // if (!bSessionCreated)
				}
			}
			catch (Exception ex)
			{
				Static.ExDebugInfo(ex, m_H7System);
				// This message appears after any unexpected exception; the method then goes on to
				// the rollback check and returns 0.
				MessageBox.Show(ex.Message + " " + new StackTrace(ex).GetFrame(0).GetFileLineNumber());
			}

			// When a linked login was required but never completed, users added during this
			// upgrade are deleted again with the PIN session's ID and the config session is
			// killed, so no half-finished upgrade remains.
			if (linkedUser && !bSessionCreated)
			{
				// Users exist here only if the upgrade added at least one before the final login
				// failed.
				if (addedUsers.Count > 0)
				{
					MessageBox.Show("The upgrade will not be finalized until you login with a linked account. The selected users will not be added.", "VistaNET Upgrade");

					foreach (IUser u in addedUsers)
					{
						try
						{
							// Deletion uses the admin session from the old-style login that
							// created these users; a failure is logged and the loop moves to the
							// next user.
							m_H7System.Passport.DeleteUser(u.ID, NewUserSessionID);
						}
						catch (Exception ex)
						{
							m_H7System.LogFile.WriteEntry("Error: could not delete user " + u.FullName, EventLogEntryType.Error);
							Static.ExDebugInfo(ex, m_H7System);
						}
					}
				}

				// Runs even when no users were added, for example when the login was cancelled or
				// canLogin was false.
				m_H7System.KillConfigSession();
			}

			return bSessionCreated ? NewSessionID : 0;
		}

		//-------------------------------------------------------
		private void hExpireBox_Validating(object sender, System.ComponentModel.CancelEventArgs e)
		{
			try
			{
				// Same clamp as in ValueChanged, applied again when focus leaves the box.
				if (hExpireBox.Value > m_MaxSessionHours)
					hExpireBox.Value = m_MaxSessionHours;
			}
			catch
			{
			}
		}
        //-------------------------------------------------------
        private void hExpireBox_ValueChanged(object sender, EventArgs e)
        {
			// Clamps to the per-PC maximum, since the control's own Maximum is far above it.
			if (hExpireBox.Value > m_MaxSessionHours)
				hExpireBox.Value = m_MaxSessionHours;

			// A change is flagged for logging only when the hours differ from the loaded value and
			// exceed 9; OkButton_Click writes the log entry.
			m_RecordExpiryTimeChange = (hExpireBox.Value != m_OldExpiryHours) && hExpireBox.Value > 9;
        }
		//-------------------------------------------------------
	    void ShowSessionTypeMessage(SessionType st)
	    {
		    // Only Admin and PowerUser have a prompt; any other type leaves the box empty.
		    if(st == SessionType.Admin)
			    SessionMsgBox.Text = LocRM.GetString("MsgLogAsAdmin");
		    else if(st == SessionType.PowerUser)
			    SessionMsgBox.Text = LocRM.GetString("MsgLogAsPwr");
		    else
			    SessionMsgBox.Text = "";
	    }

		//---------------------------------------------------------------------
		private void SaveUserName(bool Admin)
		{
			// Registry write errors are swallowed so they cannot undo a successful login.
			try
			{
				if (Admin)
				{
					Registry.Login.Admin = m_Admin;
				}
				else
				{
					Registry.Login.User = m_User;
				}

				// Writes back whatever limit was in effect when the dialog ran.
				Registry.Login.MaxSessionHours = m_MaxSessionHours;

				// Parsed from the text, not Value; a failure to parse is swallowed along with all
				// the other registry writes.
				UInt32 expiredTime =
					Convert.ToUInt32(hExpireBox.Text)*3600 + Convert.ToUInt32(mExpireBox.Text)*60;
				Registry.Login.Time = expiredTime;
			}
			catch
			{
			}
		}

		private void buttonLocation_Click(object sender, EventArgs e)
		{
		}

		/// <summary>
		/// Recomputes the domain name from the selection type and shows it in labelLocation.
		/// </summary>
		private void UpdateDomainLabel()
		{
			// For OtherNetworkDomain, curLogonDomain keeps whatever was typed or loaded.
			switch (curSelectDomainType)
			{
			case SelectDomainType.CurrentNetworkDomain:
				// Get the current network domain name
				curLogonDomain = System.Environment.UserDomainName;
				break;
			
			case SelectDomainType.CurrentComputer:
				curLogonDomain = System.Environment.MachineName;
				break;
			
			case SelectDomainType.OtherNetworkDomain:
				break;
			}
				
			labelLocation.Text = curLogonDomain;
		}

		/// <summary>
		/// Set by SessionDlg_Shown and the Change Domain dialog, and saved by OkButton_Click.
		/// </summary>
		public SelectDomainType curSelectDomainType;
		public LogonType curLogonType = LogonType.AD;
		/// <summary>
		/// Passed as the domain argument to CreateConfigSession for linked logins.
		/// </summary>
		public string curLogonDomain;

		/// <summary>
		/// Loads the saved domain choice into the fields and the label before the user types.
		/// </summary>
		private void SessionDlg_Shown(object sender, EventArgs e)
		{
			SelectDomainType sdt = SelectDomainType.CurrentNetworkDomain;
			string logonD = "";
			try
			{
				// Missing values fall back to 0 (CurrentComputer) and "" for the domain.
				sdt = (SelectDomainType)Convert.ToInt32(Microsoft.Win32.Registry.GetValue(SessionRegKey, "SelectDomainType", 0));
				logonD = Microsoft.Win32.Registry.GetValue(SessionRegKey, "LogonDomain", "").ToString();
			}
			catch (Exception ex)
			{
				// If the key itself is missing, GetValue returns null and ToString throws, so this
				// branch selects CurrentNetworkDomain instead of the 0 default.
				m_H7System.LogFile.WriteEntry("Error reading SessionDlg settings from registry: " + ex.Message, EventLogEntryType.Warning);
				sdt = SelectDomainType.CurrentNetworkDomain;
				logonD = "";
			}

			curSelectDomainType = sdt;
			curLogonDomain = logonD;
			UpdateDomainLabel();
		}

		/// <summary>
		/// Runs before ShowDialog returns OK, so the domain choice is saved even if the login then
		/// fails.
		/// </summary>
		private void OkButton_Click(object sender, EventArgs e)
		{
			try
			{
				Microsoft.Win32.Registry.SetValue(SessionRegKey, "SelectDomainType", Convert.ToInt32(curSelectDomainType));
				Microsoft.Win32.Registry.SetValue(SessionRegKey, "LogonDomain", curLogonDomain);

				if (m_RecordExpiryTimeChange)
				{
					// Returning here skips the log entry; the registry values above are already
					// written.
					if (m_H7System == null)
						return;

					// The log entry records the hours and minutes now showing in both boxes.
					m_H7System.LogActivity(ActionType.Configuration, "Session expire time changed to > 10 hours", "The session expiry time changed to " + hExpireBox.Value + " hours " + mExpireBox.Value + " minutes.");
					m_RecordExpiryTimeChange = false;
				}
			}	
			catch
			{
			}
		}

		/// <summary>
		/// Opens the location dialog with the current choice preset. On OK the checked radio and
		/// the custom text are copied back; for the two non-custom types, UpdateDomainLabel
		/// replaces the text.
		/// </summary>
		private void buttonChangeDomain_Click(object sender, EventArgs e)
		{
			if (selectLocDlg == null)
			{
				selectLocDlg = new SessionDlgSelectLocation();
			}
			
			selectLocDlg.textCustom.Text = curLogonDomain;

			// Set up initial state
			if (curSelectDomainType == SelectDomainType.CurrentComputer)
			{
				selectLocDlg.radioCurrentComputer.Checked = true;
			}
			
			if (curSelectDomainType == SelectDomainType.CurrentNetworkDomain)
			{
				selectLocDlg.radioCurrentDomain.Checked = true;
			}
			
			if (curSelectDomainType == SelectDomainType.OtherNetworkDomain)
			{
				selectLocDlg.radioOtherNetwork.Checked = true;
			}
			
			if (selectLocDlg.ShowDialog() == DialogResult.OK)
			{
				if (selectLocDlg.radioCurrentComputer.Checked == true)
				{
					curSelectDomainType = SelectDomainType.CurrentComputer;
				}
				if (selectLocDlg.radioCurrentDomain.Checked == true)
				{
					curSelectDomainType = SelectDomainType.CurrentNetworkDomain;
				}
				if (selectLocDlg.radioOtherNetwork.Checked == true)
				{
					curSelectDomainType = SelectDomainType.OtherNetworkDomain;
				}
				// The typed text is copied for every type, but it only survives UpdateDomainLabel
				// for OtherNetworkDomain.
				curLogonDomain = selectLocDlg.textCustom.Text;
			}
			
			UpdateDomainLabel();
		}

		private string GetLoginErrorMessage(int hResult)
		{	
			// The exception is used only for the text in the default case.
			Exception ex = Marshal.GetExceptionForHR(hResult);
			string res = "";

			// Only the low 16 bits are matched, so the Win32 code is recognised whatever the
			// facility and severity bits hold.
			switch (hResult & 0xFFFF)
			{
			case 0x12D: // ERROR_NO_SUCH_USER
			case 0x52E: // ERROR_LOGON_FAILURE
				res = "Could not log in: wrong domain, username, or password.";
				break;

			// 0x12F means the account is missing from the VistaNET user database.
			case 0x12F: // not  added to users db
				res = "Could not log in: this account has not been added to the VistaNET database.";
				break;

			case 0x569: // ERROR_LOGON_TYPE_NOT_GRANTED
				res = "Could not log in: Login attempt was blocked by your computer or network's security configuration. Please contact your network administrator.";
				break;

			default:
				res = "Unexpected error: " + ex.Message;
				break;
			}

			// The full HRESULT is added as 8 hex digits, e.g. 0x8007052E gives "8007052E".
			return res + System.Environment.NewLine + "Result code: " + hResult.ToString("X8");
		}

		/// <summary>
		/// Wired to Load in InitializeComponent; the domain setup is done in SessionDlg_Shown
		/// instead.
		/// </summary>
		private void SessionDlg_Load(object sender, EventArgs e)
		{

		}
	}
}
