using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// One-line text prompt. With AllowBlank false, OK stays disabled until something other than
    /// blanks is typed. Result is the trimmed text.
    /// </summary>
    public class TextInputBox : Form
    {
        Label labelPrompt;
        TextBox textInput;
        Button buttonOK;
        Button buttonCancel;
        bool m_AllowBlank = true;

        public TextInputBox()
        {
            InitializeComponent();
        }

        public string Prompt
        {
            get { return labelPrompt.Text; }
            set { labelPrompt.Text = value; }
        }

        public string Title
        {
            get { return Text; }
            set { Text = value; }
        }

        public bool AllowBlank
        {
            get { return m_AllowBlank; }
            set
            {
                m_AllowBlank = value;
                UpdateOK();
            }
        }

        public string Result
        {
            get { return textInput.Text.Trim(); }
            set { textInput.Text = value ?? ""; }
        }

        void UpdateOK()
        {
            buttonOK.Enabled = m_AllowBlank || textInput.Text.Trim().Length > 0;
        }

        void textInput_TextChanged(object sender, EventArgs e)
        {
            UpdateOK();
        }

        void InitializeComponent()
        {
            this.labelPrompt = new Label();
            this.textInput = new TextBox();
            this.buttonOK = new Button();
            this.buttonCancel = new Button();
            this.SuspendLayout();
            // labelPrompt
            this.labelPrompt.Location = new Point(12, 9);
            this.labelPrompt.Size = new Size(316, 20);
            this.labelPrompt.Name = "labelPrompt";
            // textInput
            this.textInput.Location = new Point(15, 32);
            this.textInput.Size = new Size(313, 21);
            this.textInput.Name = "textInput";
            this.textInput.TextChanged += new EventHandler(this.textInput_TextChanged);
            // buttonOK
            this.buttonOK.DialogResult = DialogResult.OK;
            this.buttonOK.Location = new Point(172, 64);
            this.buttonOK.Size = new Size(75, 24);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Text = "OK";
            // buttonCancel
            this.buttonCancel.DialogResult = DialogResult.Cancel;
            this.buttonCancel.Location = new Point(253, 64);
            this.buttonCancel.Size = new Size(75, 24);
            this.buttonCancel.Name = "buttonCancel";
            this.buttonCancel.Text = "Cancel";
            // TextInputBox
            this.AcceptButton = this.buttonOK;
            this.CancelButton = this.buttonCancel;
            this.ClientSize = new Size(340, 98);
            this.Controls.Add(this.labelPrompt);
            this.Controls.Add(this.textInput);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.buttonCancel);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = FormBorderStyle.FixedDialog;
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "TextInputBox";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
