using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Asks for the licence PIN (SessionDlg binds it with Passport.LicensePIN). OK is enabled only
    /// when a PIN has been typed.
    /// </summary>
    public class PinDialog : Form
    {
        Label labelPrompt;
        TextBox textPIN;
        Button buttonOK;
        Button buttonCancel;

        public PinDialog()
        {
            InitializeComponent();
        }

        /// <summary>
        /// The PIN as typed, without surrounding blanks.
        /// </summary>
        public string PIN
        {
            get { return textPIN.Text.Trim(); }
            set { textPIN.Text = value ?? ""; }
        }

        void textPIN_TextChanged(object sender, EventArgs e)
        {
            buttonOK.Enabled = textPIN.Text.Trim().Length > 0;
        }

        void InitializeComponent()
        {
            this.labelPrompt = new Label();
            this.textPIN = new TextBox();
            this.buttonOK = new Button();
            this.buttonCancel = new Button();
            this.SuspendLayout();
            // labelPrompt
            this.labelPrompt.Location = new Point(12, 9);
            this.labelPrompt.Size = new Size(316, 36);
            this.labelPrompt.Name = "labelPrompt";
            this.labelPrompt.Text = "Enter the PIN code of this VistaNET license:";
            // textPIN
            this.textPIN.Location = new Point(15, 48);
            this.textPIN.Size = new Size(313, 21);
            this.textPIN.MaxLength = 64;
            this.textPIN.Name = "textPIN";
            this.textPIN.PasswordChar = '*';
            this.textPIN.TextChanged += new EventHandler(this.textPIN_TextChanged);
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Enabled = false;
            this.buttonOK.Location = new Point(172, 80);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            // buttonCancel
            this.buttonCancel.DialogResult = DialogResult.Cancel;
            this.buttonCancel.Location = new Point(253, 80);
            this.buttonCancel.Size = new Size(75, 24);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Text = "Cancel";
            // PinDialog
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonCancel;
            this.ClientSize = new Size(340, 114);
            this.Controls.Add(this.labelPrompt);
            this.Controls.Add(this.textPIN);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "PinDialog";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "License PIN";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
