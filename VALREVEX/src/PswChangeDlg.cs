using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Password change for a VistaNET (non-linked) account: the old password and the new one typed
    /// twice. OK is enabled only when the new password is not empty and both entries match.
    /// </summary>
    public class PswChangeDlg : Form
    {
        Label labelOld;
        Label labelNew;
        Label labelConfirm;
        TextBox textOld;
        TextBox textNew;
        TextBox textConfirm;
        Button buttonOK;
        Button buttonCancel;

        public PswChangeDlg()
        {
            InitializeComponent();
        }

        public string OldPassword
        {
            get { return textOld.Text; }
        }

        public string NewPassword
        {
            get { return textNew.Text; }
        }

        void Password_TextChanged(object sender, EventArgs e)
        {
            buttonOK.Enabled = textNew.Text.Length > 0 && textNew.Text == textConfirm.Text;
        }

        protected override void OnShown(EventArgs e)
        {
            base.OnShown(e);
            textOld.Text = textNew.Text = textConfirm.Text = "";
            textOld.Select();
        }

        void InitializeComponent()
        {
            this.labelOld = new Label();
            this.labelNew = new Label();
            this.labelConfirm = new Label();
            this.textOld = new TextBox();
            this.textNew = new TextBox();
            this.textConfirm = new TextBox();
            this.buttonOK = new Button();
            this.buttonCancel = new Button();
            this.SuspendLayout();
            // labels
            this.labelOld.Location = new Point(12, 15);
            this.labelOld.Size = new Size(130, 20);
            this.labelOld.Text = "Old password:";
            this.labelNew.Location = new Point(12, 42);
            this.labelNew.Size = new Size(130, 20);
            this.labelNew.Text = "New password:";
            this.labelConfirm.Location = new Point(12, 69);
            this.labelConfirm.Size = new Size(130, 20);
            this.labelConfirm.Text = "Confirm password:";
            // text boxes
            this.textOld.Location = new Point(148, 12);
            this.textOld.Size = new Size(180, 21);
            this.textOld.MaxLength = 64;
            this.textOld.Name = "textOld";
            this.textOld.PasswordChar = '*';
            this.textNew.Location = new Point(148, 39);
            this.textNew.Size = new Size(180, 21);
            this.textNew.MaxLength = 64;
            this.textNew.Name = "textNew";
            this.textNew.PasswordChar = '*';
            this.textNew.TextChanged += new EventHandler(this.Password_TextChanged);
            this.textConfirm.Location = new Point(148, 66);
            this.textConfirm.Size = new Size(180, 21);
            this.textConfirm.MaxLength = 64;
            this.textConfirm.Name = "textConfirm";
            this.textConfirm.PasswordChar = '*';
            this.textConfirm.TextChanged += new EventHandler(this.Password_TextChanged);
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Enabled = false;
            this.buttonOK.Location = new Point(172, 100);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            // buttonCancel
            this.buttonCancel.DialogResult = DialogResult.Cancel;
            this.buttonCancel.Location = new Point(253, 100);
            this.buttonCancel.Size = new Size(75, 24);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Text = "Cancel";
            // PswChangeDlg
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonCancel;
            this.ClientSize = new Size(340, 134);
            this.Controls.Add(this.labelOld);
            this.Controls.Add(this.labelNew);
            this.Controls.Add(this.labelConfirm);
            this.Controls.Add(this.textOld);
            this.Controls.Add(this.textNew);
            this.Controls.Add(this.textConfirm);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "PswChangeDlg";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Change Password";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
