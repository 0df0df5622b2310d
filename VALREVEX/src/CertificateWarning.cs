using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Notice shown by OptionsForm when the certificate setup is attempted without Windows
    /// administrator rights.
    /// </summary>
    public class CertificateWarning : Form
    {
        Label labelMessage;
        Button buttonOK;

        public CertificateWarning()
        {
            InitializeComponent();
        }

        void InitializeComponent()
        {
            this.labelMessage = new Label();
            this.buttonOK = new Button();
            this.SuspendLayout();
            // labelMessage
            this.labelMessage.Location = new Point(12, 12);
            this.labelMessage.Size = new Size(356, 60);
            this.labelMessage.Name = "labelMessage";
            this.labelMessage.Text = "Windows Administrator rights are required to set up certificates. Please restart the program as Administrator and configure the certificate paths.";
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Location = new Point(293, 80);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            // CertificateWarning
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonOK;
            this.ClientSize = new Size(380, 114);
            this.Controls.Add(this.labelMessage);
            this.Controls.Add(this.buttonOK);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "CertificateWarning";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Certificates";
            this.ResumeLayout(false);
        }
    }
}
