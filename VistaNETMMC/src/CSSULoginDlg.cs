using System;
using System.ComponentModel;
using System.Windows.Forms;
using VALREVEX.Service.Data;
using VALREVEX.Service.Enums;

namespace VALREVEX
{
	/// <summary>
	/// Login to a secure unit (CSSU) on a port: the user name and password are checked by a RADIUS
	/// server or by the unit itself (LOCAL). VNLocalUnitNode.OnLogin fills the port, the session
	/// name, the authentication source and the port's last message before showing it.
	/// </summary>
	public class CSSULoginDlg : Form
	{
		private IContainer components = null;
		private Label lblDomain;
		private TextBox txtDomain;
		private Label lblUser;
		private TextBox txtUser;
		private Label lblPassword;
		private TextBox txtPassword;
		private Label lblSource;
		private ComboBox cmbSource;
		private TextBox txtSessionMessage;
		private Button btnLogin;
		private Button btnCancel;

		public CSSULoginDlg()
		{
			InitializeComponent();
			AcceptButton = btnLogin;
			CancelButton = btnCancel;
		}

		/// <summary>The port of the secure unit the login is sent on.</summary>
		public IPort CSSUPort { get; set; }

		/// <summary>The session name shown to the user (e.g. "CSSU @ address").</summary>
		public string CSSUDomain
		{
			get { return txtDomain.Text; }
			set { txtDomain.Text = value; }
		}

		public string CSSUUser
		{
			get { return txtUser.Text; }
			set { txtUser.Text = value; }
		}

		public string CSSUPassword
		{
			get { return txtPassword.Text; }
			set { txtPassword.Text = value; }
		}

		/// <summary>"RADIUS" or "LOCAL".</summary>
		public string CSSUAuthenticationSource
		{
			get { return (string)cmbSource.SelectedItem; }
			set { cmbSource.SelectedItem = value; }
		}

		/// <summary>The port's last login message.</summary>
		public TextBox SessionMessageBox
		{
			get { return txtSessionMessage; }
		}

		/// <summary>
		/// Sends the credentials on the port and shows the port's answer; the dialog closes once
		/// the port reports the unit logged in.
		/// </summary>
		private void btnLogin_Click(object sender, EventArgs e)
		{
			if (CSSUPort == null)
				return;
			try
			{
				CSSUPort.SendLogin(CSSUUser, CSSUPassword, CSSUAuthenticationSource);

				string portName = "";
				bool encrypted = false, server = false, srpMode = false;
				DateTime expire = new DateTime();
				string message = "";
				CSSULoginProgress progress = new CSSULoginProgress();
				CSSUPort.GetCSSUPortProperties(ref portName, ref encrypted, ref server, ref srpMode, ref expire, ref message, ref progress);
				txtSessionMessage.Text = message;
				if (progress == CSSULoginProgress.LoggedIn)
				{
					DialogResult = DialogResult.OK;
					Close();
				}
			}
			catch (Exception ex)
			{
				txtSessionMessage.Text = ex.Message;
			}
		}

		protected override void Dispose(bool disposing)
		{
			if (disposing && components != null)
				components.Dispose();
			base.Dispose(disposing);
		}

		private void InitializeComponent()
		{
			this.lblDomain = new Label();
			this.txtDomain = new TextBox();
			this.lblUser = new Label();
			this.txtUser = new TextBox();
			this.lblPassword = new Label();
			this.txtPassword = new TextBox();
			this.lblSource = new Label();
			this.cmbSource = new ComboBox();
			this.txtSessionMessage = new TextBox();
			this.btnLogin = new Button();
			this.btnCancel = new Button();
			this.SuspendLayout();
			this.lblDomain.Location = new System.Drawing.Point(12, 15);
			this.lblDomain.Size = new System.Drawing.Size(90, 20);
			this.lblDomain.Text = "Session:";
			this.txtDomain.Location = new System.Drawing.Point(110, 12);
			this.txtDomain.Size = new System.Drawing.Size(200, 20);
			this.txtDomain.ReadOnly = true;
			this.lblUser.Location = new System.Drawing.Point(12, 45);
			this.lblUser.Size = new System.Drawing.Size(90, 20);
			this.lblUser.Text = "User:";
			this.txtUser.Location = new System.Drawing.Point(110, 42);
			this.txtUser.Size = new System.Drawing.Size(200, 20);
			this.lblPassword.Location = new System.Drawing.Point(12, 75);
			this.lblPassword.Size = new System.Drawing.Size(90, 20);
			this.lblPassword.Text = "Password:";
			this.txtPassword.Location = new System.Drawing.Point(110, 72);
			this.txtPassword.Size = new System.Drawing.Size(200, 20);
			this.txtPassword.UseSystemPasswordChar = true;
			this.lblSource.Location = new System.Drawing.Point(12, 105);
			this.lblSource.Size = new System.Drawing.Size(90, 20);
			this.lblSource.Text = "Authentication:";
			this.cmbSource.Location = new System.Drawing.Point(110, 102);
			this.cmbSource.Size = new System.Drawing.Size(200, 21);
			this.cmbSource.DropDownStyle = ComboBoxStyle.DropDownList;
			this.cmbSource.Items.AddRange(new object[] { "RADIUS", "LOCAL" });
			this.cmbSource.SelectedIndex = 1;
			this.txtSessionMessage.Location = new System.Drawing.Point(12, 135);
			this.txtSessionMessage.Size = new System.Drawing.Size(298, 60);
			this.txtSessionMessage.Multiline = true;
			this.txtSessionMessage.ReadOnly = true;
			this.btnLogin.Location = new System.Drawing.Point(154, 205);
			this.btnLogin.Size = new System.Drawing.Size(75, 23);
			this.btnLogin.Text = "Log In";
			this.btnLogin.Click += new EventHandler(this.btnLogin_Click);
			this.btnCancel.Location = new System.Drawing.Point(235, 205);
			this.btnCancel.Size = new System.Drawing.Size(75, 23);
			this.btnCancel.Text = "Cancel";
			this.btnCancel.DialogResult = DialogResult.Cancel;
			this.ClientSize = new System.Drawing.Size(322, 240);
			this.Controls.AddRange(new Control[] { lblDomain, txtDomain, lblUser, txtUser, lblPassword, txtPassword, lblSource, cmbSource, txtSessionMessage, btnLogin, btnCancel });
			this.FormBorderStyle = FormBorderStyle.FixedDialog;
			this.MaximizeBox = false;
			this.MinimizeBox = false;
			this.StartPosition = FormStartPosition.CenterParent;
			this.Text = "CSSU Login";
			this.ResumeLayout(false);
			this.PerformLayout();
		}
	}
}
