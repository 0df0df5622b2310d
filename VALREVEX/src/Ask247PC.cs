using System;
using System.Windows.Forms;
using VALREVEX.Service.Data;

namespace VALREVEX
{
    /// <summary>
    /// First-run question: is this PC a 24/7 VistaNET PC? ShowDialog returns Yes or No; closing
    /// the window counts as No. The answer the service holds now is the default button.
    /// </summary>
    public class Ask247PC : Form
    {
        private Label QuestionLabel;
        private Label NoteLabel;
        private Button YesButton;
        private Button NoButton;

        public Ask247PC(IServer H7)
        {
            InitializeComponent();

            bool is247 = false;
            try
            {
                is247 = H7 != null && H7.ThisIs247PC;
            }
            catch (Exception e)
            {
                if (H7 != null) H7.LogFile.LogError(e);
            }
            AcceptButton = is247 ? YesButton : NoButton;
            ActiveControl = is247 ? YesButton : NoButton;
        }

        private void InitializeComponent()
        {
            QuestionLabel = new Label();
            NoteLabel = new Label();
            YesButton = new Button();
            NoButton = new Button();
            SuspendLayout();

            QuestionLabel.Location = new System.Drawing.Point(12, 12);
            QuestionLabel.Size = new System.Drawing.Size(380, 36);
            QuestionLabel.Name = "QuestionLabel";
            QuestionLabel.Text = "Is this computer a 24/7 VistaNET PC (a PC that runs VistaNET around the clock)?";

            NoteLabel.Location = new System.Drawing.Point(12, 52);
            NoteLabel.Size = new System.Drawing.Size(380, 48);
            NoteLabel.Name = "NoteLabel";
            NoteLabel.Text = "Only 24/7 VistaNET PCs can have VSA assignments and keep user sessions open for more than 9 hours. " +
                "Setting this computer as a 24/7 VistaNET PC requires a VistaNET administrator.";

            YesButton.Location = new System.Drawing.Point(236, 108);
            YesButton.Size = new System.Drawing.Size(75, 23);
            YesButton.Name = "YesButton";
            YesButton.Text = "&Yes";
            YesButton.DialogResult = DialogResult.Yes;

            NoButton.Location = new System.Drawing.Point(317, 108);
            NoButton.Size = new System.Drawing.Size(75, 23);
            NoButton.Name = "NoButton";
            NoButton.Text = "&No";
            NoButton.DialogResult = DialogResult.No;

            CancelButton = NoButton;
            ClientSize = new System.Drawing.Size(404, 143);
            Controls.Add(QuestionLabel);
            Controls.Add(NoteLabel);
            Controls.Add(YesButton);
            Controls.Add(NoButton);
            FormBorderStyle = FormBorderStyle.FixedDialog;
            MaximizeBox = false;
            MinimizeBox = false;
            ControlBox = false;
            ShowInTaskbar = true;
            StartPosition = FormStartPosition.CenterScreen;
            Name = "Ask247PC";
            Text = "24/7 VistaNET PC";
            ResumeLayout(false);
        }
    }
}
