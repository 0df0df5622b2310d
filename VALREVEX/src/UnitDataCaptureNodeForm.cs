using System;
using System.Drawing;
using System.Windows.Forms;

namespace VALREVEX
{
    /// <summary>
    /// The node picker of a capture (UnitDataCaptureConfigForm's "Nodes..." button): a check tree of the
    /// networks, rings and nodes in Networks. Its logic (Networks, TreeView_Load, treeView_AfterCheck,
    /// VerifyBolds, MakeNodeID) is the capture check-tree code in 012 OptionsForm.cs; this part holds the
    /// controls and the licence warning.
    /// </summary>
    public partial class UnitDataCaptureNodeForm : Form
    {
        private TreeView TreeView;
        private Button btnSave;
        private Button btnCancel;
        private Label labelLicenceWarning;

        public UnitDataCaptureNodeForm()
        {
            InitializeComponent();
        }

        /// <summary>Shows that the licences do not cover every node, so only the licenced ones are listed.</summary>
        public bool ShowLicenceWarning { get; set; }

        private void UnitDataCaptureNodeForm_Load(object sender, EventArgs e)
        {
            labelLicenceWarning.Visible = ShowLicenceWarning;
            TreeView_Load();
            VerifyBolds();
        }

        private void InitializeComponent()
        {
            TreeView = new TreeView();
            btnSave = new Button();
            btnCancel = new Button();
            labelLicenceWarning = new Label();
            SuspendLayout();

            labelLicenceWarning.Dock = DockStyle.Top;
            labelLicenceWarning.ForeColor = Color.Red;
            labelLicenceWarning.Height = 40;
            labelLicenceWarning.Name = "labelLicenceWarning";
            labelLicenceWarning.Text = "Your Traffic Analyzer licences do not cover every node of the network: only the licenced nodes are listed. To capture more nodes, please purchase more Traffic Analyzer licences.";
            labelLicenceWarning.Visible = false;

            TreeView.Anchor = AnchorStyles.Top | AnchorStyles.Bottom | AnchorStyles.Left | AnchorStyles.Right;
            TreeView.CheckBoxes = true;
            TreeView.Location = new Point(12, 44);
            TreeView.Name = "TreeView";
            TreeView.Size = new Size(360, 340);
            TreeView.AfterCheck += (s, e) => VerifyBolds();

            btnSave.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            btnSave.DialogResult = DialogResult.OK;
            btnSave.Location = new Point(216, 392);
            btnSave.Name = "btnSave";
            btnSave.Size = new Size(75, 25);
            btnSave.Text = "OK";

            btnCancel.Anchor = AnchorStyles.Bottom | AnchorStyles.Right;
            btnCancel.DialogResult = DialogResult.Cancel;
            btnCancel.Location = new Point(297, 392);
            btnCancel.Name = "btnCancel";
            btnCancel.Size = new Size(75, 25);
            btnCancel.Text = "Cancel";

            AcceptButton = btnSave;
            CancelButton = btnCancel;
            ClientSize = new Size(384, 426);
            Controls.Add(TreeView);
            Controls.Add(btnSave);
            Controls.Add(btnCancel);
            Controls.Add(labelLicenceWarning);
            MinimizeBox = false;
            MaximizeBox = false;
            Name = "UnitDataCaptureNodeForm";
            ShowInTaskbar = false;
            StartPosition = FormStartPosition.CenterParent;
            Text = "Select Nodes";
            Load += UnitDataCaptureNodeForm_Load;
            ResumeLayout(false);
        }
    }
}
