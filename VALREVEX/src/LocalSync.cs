using System;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Asks for the licence file (*.lic) when the installed one is missing, invalid or expired.
    /// OK returns the chosen file in Filename; Cancel or closing ends the licence check.
    /// </summary>
    public class LocalSync : Form
    {
        private Label PromptLabel;
        private TextBox FileTextBox;
        private Button BrowseButton;
        private Button OkButton;
        private Button CancelBtn;

        public LocalSync()
        {
            InitializeComponent();
        }

        public void SetPrompt(string text)
        {
            PromptLabel.Text = text;
        }

        public string Filename
        {
            get { return FileTextBox.Text.Trim(); }
            set { FileTextBox.Text = value; }
        }

        private void InitializeComponent()
        {
            PromptLabel = new Label();
            FileTextBox = new TextBox();
            BrowseButton = new Button();
            OkButton = new Button();
            CancelBtn = new Button();
            SuspendLayout();

            PromptLabel.Location = new System.Drawing.Point(12, 12);
            PromptLabel.Size = new System.Drawing.Size(400, 48);
            PromptLabel.Name = "PromptLabel";

            FileTextBox.Location = new System.Drawing.Point(12, 66);
            FileTextBox.Size = new System.Drawing.Size(318, 20);
            FileTextBox.Name = "FileTextBox";
            FileTextBox.TextChanged += FileTextBox_TextChanged;

            BrowseButton.Location = new System.Drawing.Point(337, 64);
            BrowseButton.Size = new System.Drawing.Size(75, 23);
            BrowseButton.Name = "BrowseButton";
            BrowseButton.Text = "Browse...";
            BrowseButton.Click += BrowseButton_Click;

            OkButton.Location = new System.Drawing.Point(256, 100);
            OkButton.Size = new System.Drawing.Size(75, 23);
            OkButton.Name = "OkButton";
            OkButton.Text = "OK";
            OkButton.Enabled = false;
            OkButton.DialogResult = DialogResult.OK;

            CancelBtn.Location = new System.Drawing.Point(337, 100);
            CancelBtn.Size = new System.Drawing.Size(75, 23);
            CancelBtn.Name = "CancelBtn";
            CancelBtn.Text = "Cancel";
            CancelBtn.DialogResult = DialogResult.Cancel;

            AcceptButton = OkButton;
            CancelButton = CancelBtn;
            ClientSize = new System.Drawing.Size(424, 135);
            Controls.Add(PromptLabel);
            Controls.Add(FileTextBox);
            Controls.Add(BrowseButton);
            Controls.Add(OkButton);
            Controls.Add(CancelBtn);
            FormBorderStyle = FormBorderStyle.FixedDialog;
            MaximizeBox = false;
            MinimizeBox = false;
            StartPosition = FormStartPosition.CenterScreen;
            Name = "LocalSync";
            Text = "VistaNET Licence";
            ResumeLayout(false);
        }

        private void FileTextBox_TextChanged(object sender, EventArgs e)
        {
            OkButton.Enabled = Filename.Length > 0;
        }

        private void BrowseButton_Click(object sender, EventArgs e)
        {
            using (var dlg = new OpenFileDialog())
            {
                dlg.Filter = "Licence files (*.lic)|*.lic|All files (*.*)|*.*";
                dlg.Title = "Select your licence file";
                if (dlg.ShowDialog(this) == DialogResult.OK)
                    Filename = dlg.FileName;
            }
        }
    }
}
