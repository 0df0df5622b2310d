/*
 * Small dialog form that asks for a host name in one text box and closes with OK.
 */
using System;
using System.ComponentModel;
using System.Windows.Forms;

namespace Microsoft.ManagementConsole.VistaNET {
    public class VNWizard : Form {

        /// <summary>Required designer variable.</summary>
        private IContainer components = null;
        private TextBox txtHost;
        private Button btnOK;

        /// <summary>
        /// Constructor
        /// </summary>
        public VNWizard() {
            InitializeComponent();
            // Pressing Enter in the form clicks OK.
            AcceptButton = btnOK;
        }

        public string Host {
            // Returns the typed text as is. VNSystem treats an empty entry as localhost.
            get { return txtHost.Text; }
        }

        #region Designer generated code

        /// <summary>Clean up any resources being used.</summary>
        protected override void Dispose(bool disposing) {
            if (disposing && components != null) {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        private void InitializeComponent() {
            this.txtHost = new System.Windows.Forms.TextBox();
            this.btnOK = new System.Windows.Forms.Button();
            this.SuspendLayout();
            // 
            // txtHost
            // 
            this.txtHost.Location = new System.Drawing.Point(71, 97);
            this.txtHost.Name = "txtHost";
            this.txtHost.Size = new System.Drawing.Size(100, 20);
            this.txtHost.TabIndex = 0;
            // 
            // btnOK
            // 
            this.btnOK.Location = new System.Drawing.Point(95, 218);
            this.btnOK.Name = "btnOK";
            this.btnOK.Size = new System.Drawing.Size(75, 23);
            this.btnOK.TabIndex = 1;
            this.btnOK.Text = "OK";
            this.btnOK.UseVisualStyleBackColor = true;
            this.btnOK.Click += new System.EventHandler(this.btnOK_Click);
            // 
            // VNWizard
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(6F, 13F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(292, 266);
            this.Controls.Add(this.btnOK);
            this.Controls.Add(this.txtHost);
            this.Name = "VNWizard";
            this.Text = "VNWizard";
            this.ResumeLayout(false);
            this.PerformLayout();

        }

        #endregion

        private void btnOK_Click(object sender, EventArgs e) {
            // Setting DialogResult closes the form when it is shown modally and reports OK to the
            // caller.
            DialogResult = DialogResult.OK;
        }
    }
}
