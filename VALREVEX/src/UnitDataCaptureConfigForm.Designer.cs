namespace VALREVEX
{
    partial class UnitDataCaptureConfigForm
    {
        /// <summary>
        /// Required designer variable.
        /// </summary>
        private System.ComponentModel.IContainer components = null;

        /// <summary>
        /// Clean up any resources being used.
        /// </summary>
        /// <param name="disposing">true if managed resources should be disposed; otherwise, false.</param>
        protected override void Dispose(bool disposing)
        {
            if (disposing && (components != null))
            {
                components.Dispose();
            }
            base.Dispose(disposing);
        }

        #region Windows Form Designer generated code

        /// <summary>
        /// Required method for Designer support - do not modify
        /// the contents of this method with the code editor.
        /// </summary>
        private void InitializeComponent()
        {
            this.components = new System.ComponentModel.Container();
            System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(UnitDataCaptureConfigForm));
            this.buttonClose = new System.Windows.Forms.Button();
            this.buttonOK = new System.Windows.Forms.Button();
            this.textComments = new System.Windows.Forms.TextBox();
            this.textName = new System.Windows.Forms.TextBox();
            this.label2 = new System.Windows.Forms.Label();
            this.labelName = new System.Windows.Forms.Label();
            this.labelData = new System.Windows.Forms.Label();
            this.buttonNodes = new System.Windows.Forms.Button();
            this.imageList1 = new System.Windows.Forms.ImageList(this.components);
            this.labelNodesSummary = new System.Windows.Forms.Label();
            this.labelNodes = new System.Windows.Forms.Label();
            this.checkUCF = new System.Windows.Forms.CheckBox();
            this.checkTA = new System.Windows.Forms.CheckBox();
            this.SuspendLayout();
            //
            // buttonClose
            //
            this.buttonClose.Location = new System.Drawing.Point(398, 253);
            this.buttonClose.Margin = new System.Windows.Forms.Padding(4);
            this.buttonClose.Name = "buttonClose";
            this.buttonClose.Size = new System.Drawing.Size(80, 26);
            this.buttonClose.TabIndex = 32;
            this.buttonClose.Text = "Cancel";
            this.buttonClose.UseVisualStyleBackColor = true;
            this.buttonClose.Click += new System.EventHandler(this.buttonClose_Click);
            //
            // buttonOK
            //
            this.buttonOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.buttonOK.ImageIndex = 2;
            this.buttonOK.Location = new System.Drawing.Point(310, 253);
            this.buttonOK.Margin = new System.Windows.Forms.Padding(4);
            this.buttonOK.Name = "buttonOK";
            this.buttonOK.Size = new System.Drawing.Size(80, 26);
            this.buttonOK.TabIndex = 33;
            this.buttonOK.Text = "OK";
            this.buttonOK.UseVisualStyleBackColor = true;
            this.buttonOK.Click += new System.EventHandler(this.buttonOK_Click);
            //
            // textComments
            //
            this.textComments.Location = new System.Drawing.Point(170, 167);
            this.textComments.Margin = new System.Windows.Forms.Padding(4, 3, 4, 3);
            this.textComments.MaxLength = 4000;
            this.textComments.Multiline = true;
            this.textComments.Name = "textComments";
            this.textComments.ScrollBars = System.Windows.Forms.ScrollBars.Vertical;
            this.textComments.Size = new System.Drawing.Size(369, 66);
            this.textComments.TabIndex = 40;
            this.textComments.TextChanged += new System.EventHandler(this.textComments_TextChanged);
            //
            // textName
            //
            this.textName.Location = new System.Drawing.Point(170, 27);
            this.textName.Margin = new System.Windows.Forms.Padding(4, 3, 4, 3);
            this.textName.MaxLength = 200;
            this.textName.Name = "textName";
            this.textName.Size = new System.Drawing.Size(369, 22);
            this.textName.TabIndex = 39;
            this.textName.TextChanged += new System.EventHandler(this.textName_TextChanged);
            //
            // label2
            //
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(13, 170);
            this.label2.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(79, 14);
            this.label2.TabIndex = 38;
            this.label2.Text = "Comments:";
            //
            // labelName
            //
            this.labelName.AutoSize = true;
            this.labelName.Location = new System.Drawing.Point(13, 30);
            this.labelName.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.labelName.Name = "labelName";
            this.labelName.Size = new System.Drawing.Size(48, 14);
            this.labelName.TabIndex = 37;
            this.labelName.Text = "Name:";
            //
            // labelData
            //
            this.labelData.AutoSize = true;
            this.labelData.Location = new System.Drawing.Point(13, 68);
            this.labelData.Margin = new System.Windows.Forms.Padding(4, 0, 4, 0);
            this.labelData.Name = "labelData";
            this.labelData.Size = new System.Drawing.Size(111, 14);
            this.labelData.TabIndex = 44;
            this.labelData.Text = "Data to capture:";
            //
            // buttonNodes
            //
            this.buttonNodes.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
            this.buttonNodes.ImageIndex = 0;
            this.buttonNodes.ImageList = this.imageList1;
            this.buttonNodes.Location = new System.Drawing.Point(396, 124);
            this.buttonNodes.Name = "buttonNodes";
            this.buttonNodes.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
            this.buttonNodes.Size = new System.Drawing.Size(143, 24);
            this.buttonNodes.TabIndex = 50;
            this.buttonNodes.Text = "    Select nodes...";
            this.buttonNodes.UseVisualStyleBackColor = true;
            this.buttonNodes.Click += new System.EventHandler(this.buttonNodes_Click);
            //
            // imageList1
            //
            this.imageList1.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("imageList1.ImageStream")));
            this.imageList1.TransparentColor = System.Drawing.Color.Transparent;
            this.imageList1.Images.SetKeyName(0, "imageNodes");
            //
            // labelNodesSummary
            //
            this.labelNodesSummary.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelNodesSummary.Location = new System.Drawing.Point(167, 129);
            this.labelNodesSummary.Name = "labelNodesSummary";
            this.labelNodesSummary.Size = new System.Drawing.Size(223, 19);
            this.labelNodesSummary.TabIndex = 48;
            this.labelNodesSummary.Text = "* nodes to capture summary *";
            //
            // labelNodes
            //
            this.labelNodes.AutoSize = true;
            this.labelNodes.Location = new System.Drawing.Point(13, 129);
            this.labelNodes.Name = "labelNodes";
            this.labelNodes.Size = new System.Drawing.Size(121, 14);
            this.labelNodes.TabIndex = 46;
            this.labelNodes.Text = "Nodes to capture:";
            //
            // checkUCF
            //
            this.checkUCF.AutoSize = true;
            this.checkUCF.Location = new System.Drawing.Point(170, 67);
            this.checkUCF.Name = "checkUCF";
            this.checkUCF.Size = new System.Drawing.Size(169, 18);
            this.checkUCF.TabIndex = 52;
            this.checkUCF.Text = "Unit Configuration files";
            this.checkUCF.UseVisualStyleBackColor = true;
            this.checkUCF.CheckedChanged += new System.EventHandler(this.checkUCF_CheckedChanged);
            //
            // checkTA
            //
            this.checkTA.AutoSize = true;
            this.checkTA.Location = new System.Drawing.Point(170, 91);
            this.checkTA.Name = "checkTA";
            this.checkTA.Size = new System.Drawing.Size(153, 18);
            this.checkTA.TabIndex = 53;
            this.checkTA.Text = "Traffic Analyzer Files";
            this.checkTA.UseVisualStyleBackColor = true;
            this.checkTA.CheckedChanged += new System.EventHandler(this.checkTA_CheckedChanged);
            //
            // UnitDataCaptureConfigForm
            //
            this.AutoScaleDimensions = new System.Drawing.SizeF(8F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(559, 292);
            this.Controls.Add(this.checkTA);
            this.Controls.Add(this.checkUCF);
            this.Controls.Add(this.buttonNodes);
            this.Controls.Add(this.labelNodesSummary);
            this.Controls.Add(this.labelNodes);
            this.Controls.Add(this.buttonOK);
            this.Controls.Add(this.labelData);
            this.Controls.Add(this.buttonClose);
            this.Controls.Add(this.textComments);
            this.Controls.Add(this.labelName);
            this.Controls.Add(this.label2);
            this.Controls.Add(this.textName);
            this.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog;
            this.Margin = new System.Windows.Forms.Padding(4);
            this.MaximizeBox = false;
            this.MinimizeBox = false;
            this.Name = "UnitDataCaptureConfigForm";
            this.Text = "Unit Data Capture Configuration";
            this.FormClosed += new System.Windows.Forms.FormClosedEventHandler(this.UnitDataCaptureConfigForm_FormClosed);
            this.Load += new System.EventHandler(this.UnitDataCaptureConfigForm_Load);
            this.ResumeLayout(false);
            this.PerformLayout();
        }

        #endregion

        private System.Windows.Forms.Button buttonClose;
        private System.Windows.Forms.Button buttonOK;
        private System.Windows.Forms.TextBox textComments;
        private System.Windows.Forms.TextBox textName;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.Label labelName;
        private System.Windows.Forms.Label labelData;
        private System.Windows.Forms.Button buttonNodes;
        private System.Windows.Forms.Label labelNodesSummary;
        private System.Windows.Forms.Label labelNodes;
        private System.Windows.Forms.CheckBox checkUCF;
        private System.Windows.Forms.CheckBox checkTA;
        private System.Windows.Forms.ImageList imageList1;
    }
}
