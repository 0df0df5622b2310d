using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// Shows an explanation above a read-only block of text (the folder check's full results).
    /// </summary>
    public class TextDisplayBox : Form
    {
        Label labelExplanation;
        TextBox textDisplay;
        Button buttonClose;

        public TextDisplayBox()
        {
            InitializeComponent();
        }

        public string Explanation
        {
            get { return labelExplanation.Text; }
            set { labelExplanation.Text = value ?? ""; }
        }

        public string DisplayText
        {
            get { return textDisplay.Text; }
            set { textDisplay.Text = value ?? ""; }
        }

        public static DialogResult ShowTextDialog(string explanation, string text)
        {
            using (var box = new TextDisplayBox())
            {
                box.Explanation = explanation;
                box.DisplayText = text;
                return box.ShowDialog();
            }
        }

        void InitializeComponent()
        {
            this.labelExplanation = new Label();
            this.textDisplay = new TextBox();
            this.buttonClose = new Button();
            this.SuspendLayout();
            // labelExplanation
            this.labelExplanation.Anchor = AnchorStyles.Top | AnchorStyles.Left | AnchorStyles.Right;
            this.labelExplanation.Location = new Point(12, 9);
            this.labelExplanation.Size = new Size(476, 36);
            this.labelExplanation.Name = "labelExplanation";
            // textDisplay
            this.textDisplay.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            this.textDisplay.Location = new Point(12, 48);
            this.textDisplay.Multiline = true;
            this.textDisplay.Name = "textDisplay";
            this.textDisplay.ReadOnly = true;
            this.textDisplay.ScrollBars = ScrollBars.Both;
            this.textDisplay.Size = new Size(476, 280);
            this.textDisplay.WordWrap = false;
            // buttonClose
            this.buttonClose.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            this.buttonClose.DialogResult = DialogResult.OK;
            this.buttonClose.Location = new Point(413, 336);
            this.buttonClose.Size = new Size(75, 24);
            this.buttonClose.Name = "buttonClose";
            this.buttonClose.Text = "Close";
            // TextDisplayBox
            this.AcceptButton = this.buttonClose;
            this.CancelButton = this.buttonClose;
            this.ClientSize = new Size(500, 370);
            this.Controls.Add(this.labelExplanation);
            this.Controls.Add(this.textDisplay);
            this.Controls.Add(this.buttonClose);
            this.Font = new Font("Tahoma", 9F, FontStyle.Regular, GraphicsUnit.Point, ((byte)(0)));
            this.MinimizeBox = false;
            this.Name = "TextDisplayBox";
            this.ShowInTaskbar = false;
            this.StartPosition = FormStartPosition.CenterParent;
            this.Text = "Details";
            this.ResumeLayout(false);
            this.PerformLayout();
        }
    }
}
