using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Logon location for SessionDlg: this computer, the current network domain, or another
    /// domain typed in textCustom. SessionDlg reads and sets the public controls directly.
    /// </summary>
    public class SessionDlgSelectLocation : Form
    {
        public RadioButton radioCurrentComputer;
        public RadioButton radioCurrentDomain;
        public RadioButton radioOtherNetwork;
        public TextBox textCustom;
        Button buttonOK;
        Button buttonCancel;

        public SessionDlgSelectLocation()
        {
            InitializeComponent();
            radioCurrentComputer.Text = "This computer (" + Environment.MachineName + ")";
            radioCurrentDomain.Text = "Current network domain (" + Environment.UserDomainName + ")";
            radioOtherNetwork_CheckedChanged(null, null);
        }

        void radioOtherNetwork_CheckedChanged(object sender, EventArgs e)
        {
            textCustom.Enabled = radioOtherNetwork.Checked;
            UpdateOK();
        }

        void textCustom_TextChanged(object sender, EventArgs e)
        {
            UpdateOK();
        }

        // Another domain needs a name.
        void UpdateOK()
        {
            buttonOK.Enabled = !radioOtherNetwork.Checked || textCustom.Text.Trim().Length > 0;
        }

        void InitializeComponent()
        {
            this.radioCurrentComputer = new RadioButton();
            this.radioCurrentDomain = new RadioButton();
            this.radioOtherNetwork = new RadioButton();
            this.textCustom = new TextBox();
            this.buttonOK = new Button();
            this.buttonCancel = new Button();
            this.SuspendLayout();
            // radioCurrentComputer
            this.radioCurrentComputer.Location = new Point(12, 12);
            this.radioCurrentComputer.Size = new Size(316, 22);
            this.radioCurrentComputer.Name = "radioCurrentComputer";
            // radioCurrentDomain
            this.radioCurrentDomain.Checked = true;
            this.radioCurrentDomain.Location = new Point(12, 36);
            this.radioCurrentDomain.Size = new Size(316, 22);
            this.radioCurrentDomain.Name = "radioCurrentDomain";
            // radioOtherNetwork
            this.radioOtherNetwork.Location = new Point(12, 60);
            this.radioOtherNetwork.Size = new Size(316, 22);
            this.radioOtherNetwork.Name = "radioOtherNetwork";
            this.radioOtherNetwork.Text = "Other network domain:";
            this.radioOtherNetwork.CheckedChanged += new EventHandler(this.radioOtherNetwork_CheckedChanged);
            // textCustom
            this.textCustom.Location = new Point(32, 84);
            this.textCustom.Size = new Size(296, 21);
            this.textCustom.Name = "textCustom";
            this.textCustom.TextChanged += new EventHandler(this.textCustom_TextChanged);
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Location = new Point(172, 116);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            // buttonCancel
            this.buttonCancel.DialogResult = DialogResult.Cancel;
            this.buttonCancel.Location = new Point(253, 116);
            this.buttonCancel.Size = new Size(75, 24);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Text = "Cancel";
            // SessionDlgSelectLocation
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonCancel;
            this.ClientSize = new Size(340, 150);
            this.Controls.Add(this.radioCurrentComputer);
            this.Controls.Add(this.radioCurrentDomain);
            this.Controls.Add(this.radioOtherNetwork);
            this.Controls.Add(this.textCustom);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "SessionDlgSelectLocation";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Log On To";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
