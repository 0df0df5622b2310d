namespace VALREVEX.VALREVEXDebug
{
    partial class GUIDebugForm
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
            this.treeControls = new System.Windows.Forms.TreeView();
            this.propertyGridControls = new System.Windows.Forms.PropertyGrid();
            this.buttonRefreshList = new System.Windows.Forms.Button();
            this.label1 = new System.Windows.Forms.Label();
            this.buttonGoToUnit = new System.Windows.Forms.Button();
            this.buttonExpandAll = new System.Windows.Forms.Button();
            this.buttonCollapseAll = new System.Windows.Forms.Button();
            this.tabControlMain = new System.Windows.Forms.TabControl();
            this.tabAllControls = new System.Windows.Forms.TabPage();
            this.buttonCollapseSelected = new System.Windows.Forms.Button();
            this.buttonExpandSelected = new System.Windows.Forms.Button();
            this.tabPhysicalNetwork = new System.Windows.Forms.TabPage();
            this.splitContainer1 = new System.Windows.Forms.SplitContainer();
            this.buttonNetworkRefresh = new System.Windows.Forms.Button();
            this.treeViewNetwork = new System.Windows.Forms.TreeView();
            this.labelNetworkItem = new System.Windows.Forms.Label();
            this.propertyGridNetwork = new System.Windows.Forms.PropertyGrid();
            this.tabPageService = new System.Windows.Forms.TabPage();
            this.buttonServiceCopyXML = new System.Windows.Forms.Button();
            this.buttonServiceClear = new System.Windows.Forms.Button();
            this.splitContainer4 = new System.Windows.Forms.SplitContainer();
            this.listServiceCaptures = new System.Windows.Forms.ListView();
            this.columnServiceTime = new System.Windows.Forms.ColumnHeader();
            this.splitContainer2 = new System.Windows.Forms.SplitContainer();
            this.treeService = new System.Windows.Forms.TreeView();
            this.splitContainer3 = new System.Windows.Forms.SplitContainer();
            this.labelServiceNodeName = new System.Windows.Forms.Label();
            this.listServiceProps = new System.Windows.Forms.ListView();
            this.columnServiceProperty = new System.Windows.Forms.ColumnHeader();
            this.columnServiceValue = new System.Windows.Forms.ColumnHeader();
            this.textServicePropertyDetails = new System.Windows.Forms.TextBox();
            this.buttonServiceRefresh = new System.Windows.Forms.Button();
            this.tabPageUnitInfo = new System.Windows.Forms.TabPage();
            this.label2 = new System.Windows.Forms.Label();
            this.numInfoRefresh = new System.Windows.Forms.NumericUpDown();
            this.checkInfoAutoRefresh = new System.Windows.Forms.CheckBox();
            this.comboDebugCats = new System.Windows.Forms.ComboBox();
            this.labelUnitDebugInfoName = new System.Windows.Forms.Label();
            this.textUnitDebugInfo = new System.Windows.Forms.TextBox();
            this.buttonRefreshDebug = new System.Windows.Forms.Button();
            this.tabPageProc = new System.Windows.Forms.TabPage();
            this.checkProcDisableAll = new System.Windows.Forms.CheckBox();
            this.groupBoxProcSelectionOptions = new System.Windows.Forms.GroupBox();
            this.checkProcDisableSelected = new System.Windows.Forms.CheckBox();
            this.checkProcPauseSelected = new System.Windows.Forms.CheckBox();
            this.label4 = new System.Windows.Forms.Label();
            this.numericProcShowFrames = new System.Windows.Forms.NumericUpDown();
            this.tabControlProc = new System.Windows.Forms.TabControl();
            this.tabPageProcLog = new System.Windows.Forms.TabPage();
            this.listViewProcLog = new System.Windows.Forms.ListView();
            this.buttonProcClearSelected = new System.Windows.Forms.Button();
            this.buttonProcClearAll = new System.Windows.Forms.Button();
            this.buttonProcDetails = new System.Windows.Forms.Button();
            this.tabPageProcDetails = new System.Windows.Forms.TabPage();
            this.textProcDetails = new System.Windows.Forms.TextBox();
            this.listProc = new System.Windows.Forms.ListBox();
            this.tabPageUCF = new System.Windows.Forms.TabPage();
            this.gboxFakePassport = new System.Windows.Forms.GroupBox();
            this.numericFakePassportTM = new System.Windows.Forms.NumericUpDown();
            this.checkFakePassportTM = new System.Windows.Forms.CheckBox();
            this.gboxFakeDate = new System.Windows.Forms.GroupBox();
            this.groupBox1 = new System.Windows.Forms.GroupBox();
            this.buttonFakeDateSet = new System.Windows.Forms.Button();
            this.labelFakeDateEdit = new System.Windows.Forms.Label();
            this.dtpFakeDate = new System.Windows.Forms.DateTimePicker();
            this.textBox1 = new System.Windows.Forms.TextBox();
            this.labelFakeDateUsing = new System.Windows.Forms.Label();
            this.label3 = new System.Windows.Forms.Label();
            this.checkBoxFakeDate = new System.Windows.Forms.CheckBox();
            this.tabMonitor = new System.Windows.Forms.TabPage();
            this.numMonitorFireMessage = new System.Windows.Forms.NumericUpDown();
            this.buttonMonitorFireMessage = new System.Windows.Forms.Button();
            this.buttonGetThing = new System.Windows.Forms.Button();
            this.textMonitorOutput = new System.Windows.Forms.TextBox();
            this.buttonMonitorStart = new System.Windows.Forms.Button();
            this.timerInfoRefresh = new System.Windows.Forms.Timer(this.components);
            this.timerDebugProcess = new System.Windows.Forms.Timer(this.components);
            this.timerFakeDate = new System.Windows.Forms.Timer(this.components);
            this.cmenuProcList = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.cmItemProcDetails = new System.Windows.Forms.ToolStripMenuItem();
            this.cmItemProcClear = new System.Windows.Forms.ToolStripMenuItem();
            this.cmItemProcRefresh = new System.Windows.Forms.ToolStripMenuItem();
            this.cmenuServProp = new System.Windows.Forms.ContextMenuStrip(this.components);
            this.cmenuServPropDefault = new System.Windows.Forms.ToolStripMenuItem();
            this.toolStripMenuItem1 = new System.Windows.Forms.ToolStripSeparator();
            this.cmenuServPropHex = new System.Windows.Forms.ToolStripMenuItem();
            this.cmenuServPropTime = new System.Windows.Forms.ToolStripMenuItem();
            this.cmenuServPropSN = new System.Windows.Forms.ToolStripMenuItem();
            this.cmenuServPropSubpath = new System.Windows.Forms.ToolStripMenuItem();
            this.buttonMonitorClear = new System.Windows.Forms.Button();
            this.tabControlMain.SuspendLayout();
            this.tabAllControls.SuspendLayout();
            this.tabPhysicalNetwork.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).BeginInit();
            this.splitContainer1.Panel1.SuspendLayout();
            this.splitContainer1.Panel2.SuspendLayout();
            this.splitContainer1.SuspendLayout();
            this.tabPageService.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer4)).BeginInit();
            this.splitContainer4.Panel1.SuspendLayout();
            this.splitContainer4.Panel2.SuspendLayout();
            this.splitContainer4.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer2)).BeginInit();
            this.splitContainer2.Panel1.SuspendLayout();
            this.splitContainer2.Panel2.SuspendLayout();
            this.splitContainer2.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer3)).BeginInit();
            this.splitContainer3.Panel1.SuspendLayout();
            this.splitContainer3.Panel2.SuspendLayout();
            this.splitContainer3.SuspendLayout();
            this.tabPageUnitInfo.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numInfoRefresh)).BeginInit();
            this.tabPageProc.SuspendLayout();
            this.groupBoxProcSelectionOptions.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericProcShowFrames)).BeginInit();
            this.tabControlProc.SuspendLayout();
            this.tabPageProcLog.SuspendLayout();
            this.tabPageProcDetails.SuspendLayout();
            this.tabPageUCF.SuspendLayout();
            this.gboxFakePassport.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericFakePassportTM)).BeginInit();
            this.gboxFakeDate.SuspendLayout();
            this.groupBox1.SuspendLayout();
            this.tabMonitor.SuspendLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numMonitorFireMessage)).BeginInit();
            this.cmenuProcList.SuspendLayout();
            this.cmenuServProp.SuspendLayout();
            this.SuspendLayout();
            // 
            // treeControls
            // 
            this.treeControls.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left)));
            this.treeControls.Location = new System.Drawing.Point(6, 86);
            this.treeControls.Name = "treeControls";
            this.treeControls.Size = new System.Drawing.Size(441, 464);
            this.treeControls.TabIndex = 0;
            this.treeControls.AfterSelect += new System.Windows.Forms.TreeViewEventHandler(this.treeView1_AfterSelect);
            // 
            // propertyGridControls
            // 
            this.propertyGridControls.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.propertyGridControls.Location = new System.Drawing.Point(453, 63);
            this.propertyGridControls.Name = "propertyGridControls";
            this.propertyGridControls.Size = new System.Drawing.Size(355, 487);
            this.propertyGridControls.TabIndex = 1;
            // 
            // buttonRefreshList
            // 
            this.buttonRefreshList.Location = new System.Drawing.Point(6, 6);
            this.buttonRefreshList.Name = "buttonRefreshList";
            this.buttonRefreshList.Size = new System.Drawing.Size(143, 34);
            this.buttonRefreshList.TabIndex = 2;
            this.buttonRefreshList.Text = "Refresh List";
            this.buttonRefreshList.UseVisualStyleBackColor = true;
            this.buttonRefreshList.Click += new System.EventHandler(this.button1_Click);
            // 
            // label1
            // 
            this.label1.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.label1.Font = new System.Drawing.Font("Tahoma", 12F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.label1.Location = new System.Drawing.Point(453, 6);
            this.label1.Name = "label1";
            this.label1.Size = new System.Drawing.Size(355, 54);
            this.label1.TabIndex = 3;
            // 
            // buttonGoToUnit
            // 
            this.buttonGoToUnit.Location = new System.Drawing.Point(6, 46);
            this.buttonGoToUnit.Name = "buttonGoToUnit";
            this.buttonGoToUnit.Size = new System.Drawing.Size(143, 34);
            this.buttonGoToUnit.TabIndex = 4;
            this.buttonGoToUnit.Text = "Go to Unit";
            this.buttonGoToUnit.UseVisualStyleBackColor = true;
            this.buttonGoToUnit.Click += new System.EventHandler(this.button2_Click);
            // 
            // buttonExpandAll
            // 
            this.buttonExpandAll.Location = new System.Drawing.Point(155, 6);
            this.buttonExpandAll.Name = "buttonExpandAll";
            this.buttonExpandAll.Size = new System.Drawing.Size(143, 34);
            this.buttonExpandAll.TabIndex = 5;
            this.buttonExpandAll.Text = "Expand All";
            this.buttonExpandAll.UseVisualStyleBackColor = true;
            this.buttonExpandAll.Click += new System.EventHandler(this.button3_Click);
            // 
            // buttonCollapseAll
            // 
            this.buttonCollapseAll.Location = new System.Drawing.Point(155, 46);
            this.buttonCollapseAll.Name = "buttonCollapseAll";
            this.buttonCollapseAll.Size = new System.Drawing.Size(143, 34);
            this.buttonCollapseAll.TabIndex = 6;
            this.buttonCollapseAll.Text = "Collapse All";
            this.buttonCollapseAll.UseVisualStyleBackColor = true;
            this.buttonCollapseAll.Click += new System.EventHandler(this.button4_Click);
            // 
            // tabControlMain
            // 
            this.tabControlMain.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.tabControlMain.Controls.Add(this.tabAllControls);
            this.tabControlMain.Controls.Add(this.tabPhysicalNetwork);
            this.tabControlMain.Controls.Add(this.tabPageService);
            this.tabControlMain.Controls.Add(this.tabPageUnitInfo);
            this.tabControlMain.Controls.Add(this.tabPageProc);
            this.tabControlMain.Controls.Add(this.tabPageUCF);
            this.tabControlMain.Controls.Add(this.tabMonitor);
            this.tabControlMain.Location = new System.Drawing.Point(12, 12);
            this.tabControlMain.Name = "tabControlMain";
            this.tabControlMain.SelectedIndex = 0;
            this.tabControlMain.Size = new System.Drawing.Size(869, 673);
            this.tabControlMain.TabIndex = 7;
            // 
            // tabAllControls
            // 
            this.tabAllControls.Controls.Add(this.buttonCollapseSelected);
            this.tabAllControls.Controls.Add(this.buttonExpandSelected);
            this.tabAllControls.Controls.Add(this.treeControls);
            this.tabAllControls.Controls.Add(this.buttonCollapseAll);
            this.tabAllControls.Controls.Add(this.propertyGridControls);
            this.tabAllControls.Controls.Add(this.buttonExpandAll);
            this.tabAllControls.Controls.Add(this.buttonRefreshList);
            this.tabAllControls.Controls.Add(this.buttonGoToUnit);
            this.tabAllControls.Controls.Add(this.label1);
            this.tabAllControls.Location = new System.Drawing.Point(4, 23);
            this.tabAllControls.Name = "tabAllControls";
            this.tabAllControls.Padding = new System.Windows.Forms.Padding(3);
            this.tabAllControls.Size = new System.Drawing.Size(861, 646);
            this.tabAllControls.TabIndex = 0;
            this.tabAllControls.Text = "All Controls";
            this.tabAllControls.UseVisualStyleBackColor = true;
            // 
            // buttonCollapseSelected
            // 
            this.buttonCollapseSelected.Location = new System.Drawing.Point(304, 46);
            this.buttonCollapseSelected.Name = "buttonCollapseSelected";
            this.buttonCollapseSelected.Size = new System.Drawing.Size(143, 34);
            this.buttonCollapseSelected.TabIndex = 8;
            this.buttonCollapseSelected.Text = "Collapse Selected";
            this.buttonCollapseSelected.UseVisualStyleBackColor = true;
            this.buttonCollapseSelected.Click += new System.EventHandler(this.buttonCollapseSelected_Click);
            // 
            // buttonExpandSelected
            // 
            this.buttonExpandSelected.Location = new System.Drawing.Point(304, 6);
            this.buttonExpandSelected.Name = "buttonExpandSelected";
            this.buttonExpandSelected.Size = new System.Drawing.Size(143, 34);
            this.buttonExpandSelected.TabIndex = 7;
            this.buttonExpandSelected.Text = "Expand Selected";
            this.buttonExpandSelected.UseVisualStyleBackColor = true;
            this.buttonExpandSelected.Click += new System.EventHandler(this.buttonExpandSelected_Click);
            // 
            // tabPhysicalNetwork
            // 
            this.tabPhysicalNetwork.Controls.Add(this.splitContainer1);
            this.tabPhysicalNetwork.Location = new System.Drawing.Point(4, 23);
            this.tabPhysicalNetwork.Name = "tabPhysicalNetwork";
            this.tabPhysicalNetwork.Padding = new System.Windows.Forms.Padding(3);
            this.tabPhysicalNetwork.Size = new System.Drawing.Size(861, 646);
            this.tabPhysicalNetwork.TabIndex = 5;
            this.tabPhysicalNetwork.Text = "Physical Network";
            this.tabPhysicalNetwork.UseVisualStyleBackColor = true;
            // 
            // splitContainer1
            // 
            this.splitContainer1.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainer1.Location = new System.Drawing.Point(3, 3);
            this.splitContainer1.Name = "splitContainer1";
            // 
            // splitContainer1.Panel1
            // 
            this.splitContainer1.Panel1.Controls.Add(this.buttonNetworkRefresh);
            this.splitContainer1.Panel1.Controls.Add(this.treeViewNetwork);
            // 
            // splitContainer1.Panel2
            // 
            this.splitContainer1.Panel2.Controls.Add(this.labelNetworkItem);
            this.splitContainer1.Panel2.Controls.Add(this.propertyGridNetwork);
            this.splitContainer1.Size = new System.Drawing.Size(855, 640);
            this.splitContainer1.SplitterDistance = 422;
            this.splitContainer1.TabIndex = 0;
            // 
            // buttonNetworkRefresh
            // 
            this.buttonNetworkRefresh.Location = new System.Drawing.Point(3, 3);
            this.buttonNetworkRefresh.Name = "buttonNetworkRefresh";
            this.buttonNetworkRefresh.Size = new System.Drawing.Size(150, 33);
            this.buttonNetworkRefresh.TabIndex = 1;
            this.buttonNetworkRefresh.Text = "Refresh";
            this.buttonNetworkRefresh.UseVisualStyleBackColor = true;
            this.buttonNetworkRefresh.Click += new System.EventHandler(this.buttonNetworkRefresh_Click);
            // 
            // treeViewNetwork
            // 
            this.treeViewNetwork.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.treeViewNetwork.Location = new System.Drawing.Point(3, 42);
            this.treeViewNetwork.Name = "treeViewNetwork";
            this.treeViewNetwork.Size = new System.Drawing.Size(416, 595);
            this.treeViewNetwork.TabIndex = 0;
            this.treeViewNetwork.AfterSelect += new System.Windows.Forms.TreeViewEventHandler(this.treeViewNetwork_AfterSelect);
            // 
            // labelNetworkItem
            // 
            this.labelNetworkItem.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelNetworkItem.Location = new System.Drawing.Point(3, 3);
            this.labelNetworkItem.Name = "labelNetworkItem";
            this.labelNetworkItem.Size = new System.Drawing.Size(398, 60);
            this.labelNetworkItem.TabIndex = 1;
            this.labelNetworkItem.Text = "(null)";
            // 
            // propertyGridNetwork
            // 
            this.propertyGridNetwork.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.propertyGridNetwork.Location = new System.Drawing.Point(3, 66);
            this.propertyGridNetwork.Name = "propertyGridNetwork";
            this.propertyGridNetwork.Size = new System.Drawing.Size(423, 571);
            this.propertyGridNetwork.TabIndex = 0;
            // 
            // tabPageService
            // 
            this.tabPageService.Controls.Add(this.buttonServiceCopyXML);
            this.tabPageService.Controls.Add(this.buttonServiceClear);
            this.tabPageService.Controls.Add(this.splitContainer4);
            this.tabPageService.Controls.Add(this.buttonServiceRefresh);
            this.tabPageService.Location = new System.Drawing.Point(4, 23);
            this.tabPageService.Name = "tabPageService";
            this.tabPageService.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageService.Size = new System.Drawing.Size(861, 646);
            this.tabPageService.TabIndex = 6;
            this.tabPageService.Text = "Service";
            this.tabPageService.UseVisualStyleBackColor = true;
            // 
            // buttonServiceCopyXML
            // 
            this.buttonServiceCopyXML.Location = new System.Drawing.Point(273, 6);
            this.buttonServiceCopyXML.Name = "buttonServiceCopyXML";
            this.buttonServiceCopyXML.Size = new System.Drawing.Size(192, 30);
            this.buttonServiceCopyXML.TabIndex = 9;
            this.buttonServiceCopyXML.Text = "Copy Selected Capture XML";
            this.buttonServiceCopyXML.UseVisualStyleBackColor = true;
            this.buttonServiceCopyXML.Click += new System.EventHandler(this.buttonServiceCopyXML_Click);
            // 
            // buttonServiceClear
            // 
            this.buttonServiceClear.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Right)));
            this.buttonServiceClear.Location = new System.Drawing.Point(737, 6);
            this.buttonServiceClear.Name = "buttonServiceClear";
            this.buttonServiceClear.Size = new System.Drawing.Size(118, 30);
            this.buttonServiceClear.TabIndex = 8;
            this.buttonServiceClear.TabStop = false;
            this.buttonServiceClear.Text = "Clear All Captures";
            this.buttonServiceClear.UseVisualStyleBackColor = true;
            this.buttonServiceClear.Click += new System.EventHandler(this.buttonServiceClear_Click);
            // 
            // splitContainer4
            // 
            this.splitContainer4.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.splitContainer4.Location = new System.Drawing.Point(6, 42);
            this.splitContainer4.Name = "splitContainer4";
            // 
            // splitContainer4.Panel1
            // 
            this.splitContainer4.Panel1.Controls.Add(this.listServiceCaptures);
            // 
            // splitContainer4.Panel2
            // 
            this.splitContainer4.Panel2.Controls.Add(this.splitContainer2);
            this.splitContainer4.Size = new System.Drawing.Size(849, 598);
            this.splitContainer4.SplitterDistance = 165;
            this.splitContainer4.TabIndex = 7;
            // 
            // listServiceCaptures
            // 
            this.listServiceCaptures.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.columnServiceTime});
            this.listServiceCaptures.Dock = System.Windows.Forms.DockStyle.Fill;
            this.listServiceCaptures.HideSelection = false;
            this.listServiceCaptures.Location = new System.Drawing.Point(0, 0);
            this.listServiceCaptures.MultiSelect = false;
            this.listServiceCaptures.Name = "listServiceCaptures";
            this.listServiceCaptures.Size = new System.Drawing.Size(165, 598);
            this.listServiceCaptures.TabIndex = 0;
            this.listServiceCaptures.UseCompatibleStateImageBehavior = false;
            this.listServiceCaptures.View = System.Windows.Forms.View.Details;
            this.listServiceCaptures.SelectedIndexChanged += new System.EventHandler(this.listServiceCaptures_SelectedIndexChanged);
            // 
            // columnServiceTime
            // 
            this.columnServiceTime.Text = "Time";
            this.columnServiceTime.Width = 144;
            // 
            // splitContainer2
            // 
            this.splitContainer2.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainer2.Location = new System.Drawing.Point(0, 0);
            this.splitContainer2.Name = "splitContainer2";
            // 
            // splitContainer2.Panel1
            // 
            this.splitContainer2.Panel1.Controls.Add(this.treeService);
            // 
            // splitContainer2.Panel2
            // 
            this.splitContainer2.Panel2.Controls.Add(this.splitContainer3);
            this.splitContainer2.Size = new System.Drawing.Size(680, 598);
            this.splitContainer2.SplitterDistance = 338;
            this.splitContainer2.TabIndex = 6;
            // 
            // treeService
            // 
            this.treeService.Dock = System.Windows.Forms.DockStyle.Fill;
            this.treeService.HideSelection = false;
            this.treeService.Location = new System.Drawing.Point(0, 0);
            this.treeService.Name = "treeService";
            this.treeService.Size = new System.Drawing.Size(338, 598);
            this.treeService.TabIndex = 2;
            this.treeService.AfterSelect += new System.Windows.Forms.TreeViewEventHandler(this.treeService_AfterSelect);
            // 
            // splitContainer3
            // 
            this.splitContainer3.Dock = System.Windows.Forms.DockStyle.Fill;
            this.splitContainer3.Location = new System.Drawing.Point(0, 0);
            this.splitContainer3.Name = "splitContainer3";
            this.splitContainer3.Orientation = System.Windows.Forms.Orientation.Horizontal;
            // 
            // splitContainer3.Panel1
            // 
            this.splitContainer3.Panel1.Controls.Add(this.labelServiceNodeName);
            this.splitContainer3.Panel1.Controls.Add(this.listServiceProps);
            // 
            // splitContainer3.Panel2
            // 
            this.splitContainer3.Panel2.Controls.Add(this.textServicePropertyDetails);
            this.splitContainer3.Size = new System.Drawing.Size(338, 598);
            this.splitContainer3.SplitterDistance = 486;
            this.splitContainer3.TabIndex = 6;
            // 
            // labelServiceNodeName
            // 
            this.labelServiceNodeName.AutoSize = true;
            this.labelServiceNodeName.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelServiceNodeName.Location = new System.Drawing.Point(3, 10);
            this.labelServiceNodeName.Name = "labelServiceNodeName";
            this.labelServiceNodeName.Size = new System.Drawing.Size(11, 14);
            this.labelServiceNodeName.TabIndex = 5;
            this.labelServiceNodeName.Text = ".";
            // 
            // listServiceProps
            // 
            this.listServiceProps.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.listServiceProps.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] {
            this.columnServiceProperty,
            this.columnServiceValue});
            this.listServiceProps.FullRowSelect = true;
            this.listServiceProps.HideSelection = false;
            this.listServiceProps.Location = new System.Drawing.Point(0, 36);
            this.listServiceProps.MultiSelect = false;
            this.listServiceProps.Name = "listServiceProps";
            this.listServiceProps.Size = new System.Drawing.Size(338, 451);
            this.listServiceProps.TabIndex = 4;
            this.listServiceProps.UseCompatibleStateImageBehavior = false;
            this.listServiceProps.View = System.Windows.Forms.View.Details;
            this.listServiceProps.SelectedIndexChanged += new System.EventHandler(this.listServiceProps_SelectedIndexChanged);
            this.listServiceProps.MouseClick += new System.Windows.Forms.MouseEventHandler(this.listServiceProps_MouseClick);
            // 
            // columnServiceProperty
            // 
            this.columnServiceProperty.Text = "Property";
            this.columnServiceProperty.Width = 124;
            // 
            // columnServiceValue
            // 
            this.columnServiceValue.Text = "Value";
            this.columnServiceValue.Width = 197;
            // 
            // textServicePropertyDetails
            // 
            this.textServicePropertyDetails.Dock = System.Windows.Forms.DockStyle.Fill;
            this.textServicePropertyDetails.Location = new System.Drawing.Point(0, 0);
            this.textServicePropertyDetails.Multiline = true;
            this.textServicePropertyDetails.Name = "textServicePropertyDetails";
            this.textServicePropertyDetails.ReadOnly = true;
            this.textServicePropertyDetails.Size = new System.Drawing.Size(338, 108);
            this.textServicePropertyDetails.TabIndex = 5;
            // 
            // buttonServiceRefresh
            // 
            this.buttonServiceRefresh.Location = new System.Drawing.Point(6, 6);
            this.buttonServiceRefresh.Name = "buttonServiceRefresh";
            this.buttonServiceRefresh.Size = new System.Drawing.Size(261, 30);
            this.buttonServiceRefresh.TabIndex = 1;
            this.buttonServiceRefresh.Text = "TAKE CAPTURE";
            this.buttonServiceRefresh.UseVisualStyleBackColor = true;
            this.buttonServiceRefresh.Click += new System.EventHandler(this.buttonServiceRefresh_Click);
            // 
            // tabPageUnitInfo
            // 
            this.tabPageUnitInfo.Controls.Add(this.label2);
            this.tabPageUnitInfo.Controls.Add(this.numInfoRefresh);
            this.tabPageUnitInfo.Controls.Add(this.checkInfoAutoRefresh);
            this.tabPageUnitInfo.Controls.Add(this.comboDebugCats);
            this.tabPageUnitInfo.Controls.Add(this.labelUnitDebugInfoName);
            this.tabPageUnitInfo.Controls.Add(this.textUnitDebugInfo);
            this.tabPageUnitInfo.Controls.Add(this.buttonRefreshDebug);
            this.tabPageUnitInfo.Location = new System.Drawing.Point(4, 23);
            this.tabPageUnitInfo.Name = "tabPageUnitInfo";
            this.tabPageUnitInfo.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageUnitInfo.Size = new System.Drawing.Size(861, 646);
            this.tabPageUnitInfo.TabIndex = 2;
            this.tabPageUnitInfo.Text = "Unit Debug Info";
            this.tabPageUnitInfo.UseVisualStyleBackColor = true;
            this.tabPageUnitInfo.Click += new System.EventHandler(this.tabOther_Click);
            // 
            // label2
            // 
            this.label2.AutoSize = true;
            this.label2.Location = new System.Drawing.Point(207, 36);
            this.label2.Name = "label2";
            this.label2.Size = new System.Drawing.Size(51, 14);
            this.label2.TabIndex = 7;
            this.label2.Text = "seconds";
            // 
            // numInfoRefresh
            // 
            this.numInfoRefresh.Enabled = false;
            this.numInfoRefresh.Location = new System.Drawing.Point(141, 34);
            this.numInfoRefresh.Maximum = new decimal(new int[] {
            1000,
            0,
            0,
            0});
            this.numInfoRefresh.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.numInfoRefresh.Name = "numInfoRefresh";
            this.numInfoRefresh.Size = new System.Drawing.Size(60, 22);
            this.numInfoRefresh.TabIndex = 6;
            this.numInfoRefresh.Value = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.numInfoRefresh.ValueChanged += new System.EventHandler(this.numInfoRefresh_ValueChanged);
            // 
            // checkInfoAutoRefresh
            // 
            this.checkInfoAutoRefresh.AutoSize = true;
            this.checkInfoAutoRefresh.Location = new System.Drawing.Point(6, 35);
            this.checkInfoAutoRefresh.Name = "checkInfoAutoRefresh";
            this.checkInfoAutoRefresh.Size = new System.Drawing.Size(129, 18);
            this.checkInfoAutoRefresh.TabIndex = 5;
            this.checkInfoAutoRefresh.Text = "Auto refresh every";
            this.checkInfoAutoRefresh.UseVisualStyleBackColor = true;
            this.checkInfoAutoRefresh.CheckedChanged += new System.EventHandler(this.checkInfoAutoRefresh_CheckedChanged);
            // 
            // comboDebugCats
            // 
            this.comboDebugCats.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList;
            this.comboDebugCats.FormattingEnabled = true;
            this.comboDebugCats.Location = new System.Drawing.Point(86, 7);
            this.comboDebugCats.Name = "comboDebugCats";
            this.comboDebugCats.Size = new System.Drawing.Size(210, 22);
            this.comboDebugCats.TabIndex = 4;
            this.comboDebugCats.SelectedIndexChanged += new System.EventHandler(this.comboBox1_SelectedIndexChanged);
            // 
            // labelUnitDebugInfoName
            // 
            this.labelUnitDebugInfoName.AutoSize = true;
            this.labelUnitDebugInfoName.Font = new System.Drawing.Font("Tahoma", 10F, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.labelUnitDebugInfoName.Location = new System.Drawing.Point(312, 7);
            this.labelUnitDebugInfoName.Name = "labelUnitDebugInfoName";
            this.labelUnitDebugInfoName.Size = new System.Drawing.Size(48, 17);
            this.labelUnitDebugInfoName.TabIndex = 3;
            this.labelUnitDebugInfoName.Text = "          ";
            // 
            // textUnitDebugInfo
            // 
            this.textUnitDebugInfo.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.textUnitDebugInfo.Font = new System.Drawing.Font("Lucida Console", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.textUnitDebugInfo.Location = new System.Drawing.Point(6, 59);
            this.textUnitDebugInfo.Multiline = true;
            this.textUnitDebugInfo.Name = "textUnitDebugInfo";
            this.textUnitDebugInfo.ReadOnly = true;
            this.textUnitDebugInfo.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.textUnitDebugInfo.Size = new System.Drawing.Size(1004, 494);
            this.textUnitDebugInfo.TabIndex = 2;
            this.textUnitDebugInfo.WordWrap = false;
            // 
            // buttonRefreshDebug
            // 
            this.buttonRefreshDebug.Location = new System.Drawing.Point(6, 6);
            this.buttonRefreshDebug.Name = "buttonRefreshDebug";
            this.buttonRefreshDebug.Size = new System.Drawing.Size(74, 22);
            this.buttonRefreshDebug.TabIndex = 1;
            this.buttonRefreshDebug.Text = "Refresh";
            this.buttonRefreshDebug.UseVisualStyleBackColor = true;
            this.buttonRefreshDebug.Click += new System.EventHandler(this.button5_Click);
            // 
            // tabPageProc
            // 
            this.tabPageProc.Controls.Add(this.checkProcDisableAll);
            this.tabPageProc.Controls.Add(this.groupBoxProcSelectionOptions);
            this.tabPageProc.Controls.Add(this.label4);
            this.tabPageProc.Controls.Add(this.numericProcShowFrames);
            this.tabPageProc.Controls.Add(this.tabControlProc);
            this.tabPageProc.Controls.Add(this.listProc);
            this.tabPageProc.Location = new System.Drawing.Point(4, 23);
            this.tabPageProc.Name = "tabPageProc";
            this.tabPageProc.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageProc.Size = new System.Drawing.Size(861, 646);
            this.tabPageProc.TabIndex = 3;
            this.tabPageProc.Text = "Debug Process";
            this.tabPageProc.UseVisualStyleBackColor = true;
            // 
            // checkProcDisableAll
            // 
            this.checkProcDisableAll.AutoSize = true;
            this.checkProcDisableAll.Location = new System.Drawing.Point(12, 8);
            this.checkProcDisableAll.Name = "checkProcDisableAll";
            this.checkProcDisableAll.Size = new System.Drawing.Size(79, 18);
            this.checkProcDisableAll.TabIndex = 9;
            this.checkProcDisableAll.Text = "Disable All";
            this.checkProcDisableAll.UseVisualStyleBackColor = true;
            this.checkProcDisableAll.CheckedChanged += new System.EventHandler(this.checkProcDisableAll_CheckedChanged);
            // 
            // groupBoxProcSelectionOptions
            // 
            this.groupBoxProcSelectionOptions.Controls.Add(this.checkProcDisableSelected);
            this.groupBoxProcSelectionOptions.Controls.Add(this.checkProcPauseSelected);
            this.groupBoxProcSelectionOptions.Location = new System.Drawing.Point(6, 32);
            this.groupBoxProcSelectionOptions.Name = "groupBoxProcSelectionOptions";
            this.groupBoxProcSelectionOptions.Size = new System.Drawing.Size(193, 64);
            this.groupBoxProcSelectionOptions.TabIndex = 8;
            this.groupBoxProcSelectionOptions.TabStop = false;
            this.groupBoxProcSelectionOptions.Text = "no selection";
            this.groupBoxProcSelectionOptions.Enter += new System.EventHandler(this.groupBoxProcSelectionOptions_Enter);
            // 
            // checkProcDisableSelected
            // 
            this.checkProcDisableSelected.AutoSize = true;
            this.checkProcDisableSelected.Location = new System.Drawing.Point(6, 16);
            this.checkProcDisableSelected.Name = "checkProcDisableSelected";
            this.checkProcDisableSelected.Size = new System.Drawing.Size(63, 18);
            this.checkProcDisableSelected.TabIndex = 3;
            this.checkProcDisableSelected.Text = "Disable";
            this.checkProcDisableSelected.UseVisualStyleBackColor = true;
            this.checkProcDisableSelected.CheckedChanged += new System.EventHandler(this.checkProcDisableSelected_CheckedChanged);
            // 
            // checkProcPauseSelected
            // 
            this.checkProcPauseSelected.AutoSize = true;
            this.checkProcPauseSelected.Location = new System.Drawing.Point(6, 40);
            this.checkProcPauseSelected.Name = "checkProcPauseSelected";
            this.checkProcPauseSelected.Size = new System.Drawing.Size(103, 18);
            this.checkProcPauseSelected.TabIndex = 4;
            this.checkProcPauseSelected.Text = "Pause Refresh";
            this.checkProcPauseSelected.UseVisualStyleBackColor = true;
            this.checkProcPauseSelected.CheckedChanged += new System.EventHandler(this.checkProcPauseSelected_CheckedChanged);
            // 
            // label4
            // 
            this.label4.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.label4.AutoSize = true;
            this.label4.Location = new System.Drawing.Point(54, 526);
            this.label4.Name = "label4";
            this.label4.Size = new System.Drawing.Size(76, 14);
            this.label4.TabIndex = 7;
            this.label4.Text = "Frames in list";
            // 
            // numericProcShowFrames
            // 
            this.numericProcShowFrames.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.numericProcShowFrames.Location = new System.Drawing.Point(6, 524);
            this.numericProcShowFrames.Minimum = new decimal(new int[] {
            1,
            0,
            0,
            0});
            this.numericProcShowFrames.Name = "numericProcShowFrames";
            this.numericProcShowFrames.Size = new System.Drawing.Size(42, 22);
            this.numericProcShowFrames.TabIndex = 6;
            this.numericProcShowFrames.Value = new decimal(new int[] {
            4,
            0,
            0,
            0});
            this.numericProcShowFrames.ValueChanged += new System.EventHandler(this.numericProcShowFrames_ValueChanged);
            // 
            // tabControlProc
            // 
            this.tabControlProc.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.tabControlProc.Controls.Add(this.tabPageProcLog);
            this.tabControlProc.Controls.Add(this.tabPageProcDetails);
            this.tabControlProc.Location = new System.Drawing.Point(205, 8);
            this.tabControlProc.Name = "tabControlProc";
            this.tabControlProc.SelectedIndex = 0;
            this.tabControlProc.Size = new System.Drawing.Size(603, 542);
            this.tabControlProc.TabIndex = 5;
            // 
            // tabPageProcLog
            // 
            this.tabPageProcLog.Controls.Add(this.listViewProcLog);
            this.tabPageProcLog.Controls.Add(this.buttonProcClearSelected);
            this.tabPageProcLog.Controls.Add(this.buttonProcClearAll);
            this.tabPageProcLog.Controls.Add(this.buttonProcDetails);
            this.tabPageProcLog.Location = new System.Drawing.Point(4, 23);
            this.tabPageProcLog.Name = "tabPageProcLog";
            this.tabPageProcLog.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageProcLog.Size = new System.Drawing.Size(595, 515);
            this.tabPageProcLog.TabIndex = 0;
            this.tabPageProcLog.Text = "Log";
            this.tabPageProcLog.UseVisualStyleBackColor = true;
            // 
            // listViewProcLog
            // 
            this.listViewProcLog.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.listViewProcLog.Location = new System.Drawing.Point(0, 0);
            this.listViewProcLog.Name = "listViewProcLog";
            this.listViewProcLog.Size = new System.Drawing.Size(595, 479);
            this.listViewProcLog.TabIndex = 4;
            this.listViewProcLog.UseCompatibleStateImageBehavior = false;
            this.listViewProcLog.View = System.Windows.Forms.View.Details;
            this.listViewProcLog.MouseClick += new System.Windows.Forms.MouseEventHandler(this.listViewProcLog_MouseClick);
            // 
            // buttonProcClearSelected
            // 
            this.buttonProcClearSelected.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.buttonProcClearSelected.Enabled = false;
            this.buttonProcClearSelected.Location = new System.Drawing.Point(316, 488);
            this.buttonProcClearSelected.Name = "buttonProcClearSelected";
            this.buttonProcClearSelected.Size = new System.Drawing.Size(135, 33);
            this.buttonProcClearSelected.TabIndex = 3;
            this.buttonProcClearSelected.Text = "Clear selected";
            this.buttonProcClearSelected.UseVisualStyleBackColor = true;
            this.buttonProcClearSelected.Click += new System.EventHandler(this.buttonProcClearSelected_Click);
            // 
            // buttonProcClearAll
            // 
            this.buttonProcClearAll.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right)));
            this.buttonProcClearAll.Location = new System.Drawing.Point(457, 488);
            this.buttonProcClearAll.Name = "buttonProcClearAll";
            this.buttonProcClearAll.Size = new System.Drawing.Size(135, 33);
            this.buttonProcClearAll.TabIndex = 2;
            this.buttonProcClearAll.Text = "Clear all";
            this.buttonProcClearAll.UseVisualStyleBackColor = true;
            this.buttonProcClearAll.Click += new System.EventHandler(this.buttonProcClearAll_Click);
            // 
            // buttonProcDetails
            // 
            this.buttonProcDetails.Anchor = ((System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)));
            this.buttonProcDetails.Location = new System.Drawing.Point(3, 488);
            this.buttonProcDetails.Name = "buttonProcDetails";
            this.buttonProcDetails.Size = new System.Drawing.Size(174, 33);
            this.buttonProcDetails.TabIndex = 1;
            this.buttonProcDetails.Text = "Show details of selected";
            this.buttonProcDetails.UseVisualStyleBackColor = true;
            this.buttonProcDetails.Click += new System.EventHandler(this.buttonProcDetails_Click);
            // 
            // tabPageProcDetails
            // 
            this.tabPageProcDetails.Controls.Add(this.textProcDetails);
            this.tabPageProcDetails.Location = new System.Drawing.Point(4, 23);
            this.tabPageProcDetails.Name = "tabPageProcDetails";
            this.tabPageProcDetails.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageProcDetails.Size = new System.Drawing.Size(595, 515);
            this.tabPageProcDetails.TabIndex = 1;
            this.tabPageProcDetails.Text = "Details";
            this.tabPageProcDetails.UseVisualStyleBackColor = true;
            // 
            // textProcDetails
            // 
            this.textProcDetails.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.textProcDetails.Font = new System.Drawing.Font("Lucida Console", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.textProcDetails.Location = new System.Drawing.Point(0, 0);
            this.textProcDetails.Multiline = true;
            this.textProcDetails.Name = "textProcDetails";
            this.textProcDetails.ReadOnly = true;
            this.textProcDetails.ScrollBars = System.Windows.Forms.ScrollBars.Both;
            this.textProcDetails.Size = new System.Drawing.Size(595, 531);
            this.textProcDetails.TabIndex = 1;
            this.textProcDetails.WordWrap = false;
            // 
            // listProc
            // 
            this.listProc.Anchor = ((System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left)));
            this.listProc.FormattingEnabled = true;
            this.listProc.ItemHeight = 14;
            this.listProc.Location = new System.Drawing.Point(6, 102);
            this.listProc.Name = "listProc";
            this.listProc.Size = new System.Drawing.Size(193, 410);
            this.listProc.TabIndex = 2;
            this.listProc.SelectedIndexChanged += new System.EventHandler(this.listProc_SelectedIndexChanged);
            // 
            // tabPageUCF
            // 
            this.tabPageUCF.Controls.Add(this.gboxFakePassport);
            this.tabPageUCF.Controls.Add(this.gboxFakeDate);
            this.tabPageUCF.Location = new System.Drawing.Point(4, 23);
            this.tabPageUCF.Name = "tabPageUCF";
            this.tabPageUCF.Padding = new System.Windows.Forms.Padding(3);
            this.tabPageUCF.Size = new System.Drawing.Size(861, 646);
            this.tabPageUCF.TabIndex = 4;
            this.tabPageUCF.Text = "UCF debug";
            this.tabPageUCF.UseVisualStyleBackColor = true;
            // 
            // gboxFakePassport
            // 
            this.gboxFakePassport.Controls.Add(this.numericFakePassportTM);
            this.gboxFakePassport.Controls.Add(this.checkFakePassportTM);
            this.gboxFakePassport.Location = new System.Drawing.Point(6, 278);
            this.gboxFakePassport.Name = "gboxFakePassport";
            this.gboxFakePassport.Size = new System.Drawing.Size(422, 133);
            this.gboxFakePassport.TabIndex = 3;
            this.gboxFakePassport.TabStop = false;
            this.gboxFakePassport.Text = "Fake passport data";
            // 
            // numericFakePassportTM
            // 
            this.numericFakePassportTM.Location = new System.Drawing.Point(228, 29);
            this.numericFakePassportTM.Maximum = new decimal(new int[] {
            999,
            0,
            0,
            0});
            this.numericFakePassportTM.Name = "numericFakePassportTM";
            this.numericFakePassportTM.Size = new System.Drawing.Size(67, 22);
            this.numericFakePassportTM.TabIndex = 1;
            // 
            // checkFakePassportTM
            // 
            this.checkFakePassportTM.AutoSize = true;
            this.checkFakePassportTM.Location = new System.Drawing.Point(27, 33);
            this.checkFakePassportTM.Name = "checkFakePassportTM";
            this.checkFakePassportTM.Size = new System.Drawing.Size(168, 18);
            this.checkFakePassportTM.TabIndex = 0;
            this.checkFakePassportTM.Text = "Use fake # of TM licences";
            this.checkFakePassportTM.UseVisualStyleBackColor = true;
            this.checkFakePassportTM.CheckedChanged += new System.EventHandler(this.checkFakePassportTM_CheckedChanged);
            // 
            // gboxFakeDate
            // 
            this.gboxFakeDate.Controls.Add(this.groupBox1);
            this.gboxFakeDate.Controls.Add(this.textBox1);
            this.gboxFakeDate.Controls.Add(this.labelFakeDateUsing);
            this.gboxFakeDate.Controls.Add(this.label3);
            this.gboxFakeDate.Controls.Add(this.checkBoxFakeDate);
            this.gboxFakeDate.Location = new System.Drawing.Point(6, 6);
            this.gboxFakeDate.Name = "gboxFakeDate";
            this.gboxFakeDate.Size = new System.Drawing.Size(422, 251);
            this.gboxFakeDate.TabIndex = 2;
            this.gboxFakeDate.TabStop = false;
            this.gboxFakeDate.Text = "Fake current date";
            // 
            // groupBox1
            // 
            this.groupBox1.Controls.Add(this.buttonFakeDateSet);
            this.groupBox1.Controls.Add(this.labelFakeDateEdit);
            this.groupBox1.Controls.Add(this.dtpFakeDate);
            this.groupBox1.Location = new System.Drawing.Point(6, 155);
            this.groupBox1.Name = "groupBox1";
            this.groupBox1.Size = new System.Drawing.Size(410, 88);
            this.groupBox1.TabIndex = 7;
            this.groupBox1.TabStop = false;
            this.groupBox1.Text = "Edit";
            // 
            // buttonFakeDateSet
            // 
            this.buttonFakeDateSet.Location = new System.Drawing.Point(310, 20);
            this.buttonFakeDateSet.Name = "buttonFakeDateSet";
            this.buttonFakeDateSet.Size = new System.Drawing.Size(94, 26);
            this.buttonFakeDateSet.TabIndex = 7;
            this.buttonFakeDateSet.Text = "Set";
            this.buttonFakeDateSet.UseVisualStyleBackColor = true;
            this.buttonFakeDateSet.Click += new System.EventHandler(this.buttonFakeDateSet_Click);
            // 
            // labelFakeDateEdit
            // 
            this.labelFakeDateEdit.AutoSize = true;
            this.labelFakeDateEdit.Location = new System.Drawing.Point(18, 59);
            this.labelFakeDateEdit.Name = "labelFakeDateEdit";
            this.labelFakeDateEdit.Size = new System.Drawing.Size(38, 14);
            this.labelFakeDateEdit.TabIndex = 6;
            this.labelFakeDateEdit.Text = "label5";
            // 
            // dtpFakeDate
            // 
            this.dtpFakeDate.Format = System.Windows.Forms.DateTimePickerFormat.Time;
            this.dtpFakeDate.Location = new System.Drawing.Point(17, 24);
            this.dtpFakeDate.Name = "dtpFakeDate";
            this.dtpFakeDate.Size = new System.Drawing.Size(172, 22);
            this.dtpFakeDate.TabIndex = 3;
            this.dtpFakeDate.ValueChanged += new System.EventHandler(this.dateTimePicker1_ValueChanged);
            // 
            // textBox1
            // 
            this.textBox1.Location = new System.Drawing.Point(369, 21);
            this.textBox1.Name = "textBox1";
            this.textBox1.Size = new System.Drawing.Size(41, 22);
            this.textBox1.TabIndex = 5;
            // 
            // labelFakeDateUsing
            // 
            this.labelFakeDateUsing.AutoSize = true;
            this.labelFakeDateUsing.Location = new System.Drawing.Point(34, 121);
            this.labelFakeDateUsing.Name = "labelFakeDateUsing";
            this.labelFakeDateUsing.Size = new System.Drawing.Size(38, 14);
            this.labelFakeDateUsing.TabIndex = 4;
            this.labelFakeDateUsing.Text = "label5";
            // 
            // label3
            // 
            this.label3.Location = new System.Drawing.Point(24, 30);
            this.label3.Name = "label3";
            this.label3.Size = new System.Drawing.Size(298, 43);
            this.label3.TabIndex = 2;
            this.label3.Text = "For testing scheduling. This date will only be in effect while this window is open" +
    "";
            // 
            // checkBoxFakeDate
            // 
            this.checkBoxFakeDate.AutoSize = true;
            this.checkBoxFakeDate.Location = new System.Drawing.Point(27, 90);
            this.checkBoxFakeDate.Name = "checkBoxFakeDate";
            this.checkBoxFakeDate.Size = new System.Drawing.Size(146, 18);
            this.checkBoxFakeDate.TabIndex = 1;
            this.checkBoxFakeDate.Text = "Use fake current date";
            this.checkBoxFakeDate.UseVisualStyleBackColor = true;
            this.checkBoxFakeDate.CheckedChanged += new System.EventHandler(this.checkBox1_CheckedChanged);
            // 
            // tabMonitor
            // 
            this.tabMonitor.Controls.Add(this.buttonMonitorClear);
            this.tabMonitor.Controls.Add(this.numMonitorFireMessage);
            this.tabMonitor.Controls.Add(this.buttonMonitorFireMessage);
            this.tabMonitor.Controls.Add(this.buttonGetThing);
            this.tabMonitor.Controls.Add(this.textMonitorOutput);
            this.tabMonitor.Controls.Add(this.buttonMonitorStart);
            this.tabMonitor.Location = new System.Drawing.Point(4, 23);
            this.tabMonitor.Name = "tabMonitor";
            this.tabMonitor.Padding = new System.Windows.Forms.Padding(3);
            this.tabMonitor.Size = new System.Drawing.Size(861, 646);
            this.tabMonitor.TabIndex = 7;
            this.tabMonitor.Text = "Monitor";
            this.tabMonitor.UseVisualStyleBackColor = true;
            // 
            // numMonitorFireMessage
            // 
            this.numMonitorFireMessage.Location = new System.Drawing.Point(333, 11);
            this.numMonitorFireMessage.Maximum = new decimal(new int[] {
            100000,
            0,
            0,
            0});
            this.numMonitorFireMessage.Name = "numMonitorFireMessage";
            this.numMonitorFireMessage.Size = new System.Drawing.Size(67, 22);
            this.numMonitorFireMessage.TabIndex = 4;
            // 
            // buttonMonitorFireMessage
            // 
            this.buttonMonitorFireMessage.Location = new System.Drawing.Point(233, 6);
            this.buttonMonitorFireMessage.Name = "buttonMonitorFireMessage";
            this.buttonMonitorFireMessage.Size = new System.Drawing.Size(94, 29);
            this.buttonMonitorFireMessage.TabIndex = 3;
            this.buttonMonitorFireMessage.Text = "Fire Message";
            this.buttonMonitorFireMessage.UseVisualStyleBackColor = true;
            this.buttonMonitorFireMessage.Click += new System.EventHandler(this.buttonMonitorFireMessage_Click);
            // 
            // buttonGetThing
            // 
            this.buttonGetThing.Location = new System.Drawing.Point(156, 6);
            this.buttonGetThing.Name = "buttonGetThing";
            this.buttonGetThing.Size = new System.Drawing.Size(71, 29);
            this.buttonGetThing.TabIndex = 2;
            this.buttonGetThing.Text = "Get Thing";
            this.buttonGetThing.UseVisualStyleBackColor = true;
            this.buttonGetThing.Click += new System.EventHandler(this.buttonGetThing_Click);
            // 
            // textMonitorOutput
            // 
            this.textMonitorOutput.Anchor = ((System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) 
            | System.Windows.Forms.AnchorStyles.Left) 
            | System.Windows.Forms.AnchorStyles.Right)));
            this.textMonitorOutput.Font = new System.Drawing.Font("Lucida Console", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.textMonitorOutput.Location = new System.Drawing.Point(6, 41);
            this.textMonitorOutput.Multiline = true;
            this.textMonitorOutput.Name = "textMonitorOutput";
            this.textMonitorOutput.ReadOnly = true;
            this.textMonitorOutput.Size = new System.Drawing.Size(849, 599);
            this.textMonitorOutput.TabIndex = 1;
            // 
            // buttonMonitorStart
            // 
            this.buttonMonitorStart.Location = new System.Drawing.Point(6, 6);
            this.buttonMonitorStart.Name = "buttonMonitorStart";
            this.buttonMonitorStart.Size = new System.Drawing.Size(69, 29);
            this.buttonMonitorStart.TabIndex = 0;
            this.buttonMonitorStart.Text = "Start";
            this.buttonMonitorStart.UseVisualStyleBackColor = true;
            this.buttonMonitorStart.Click += new System.EventHandler(this.buttonMonitorStart_Click);
            // 
            // timerInfoRefresh
            // 
            this.timerInfoRefresh.Interval = 1000;
            this.timerInfoRefresh.Tick += new System.EventHandler(this.timerInfoRefresh_Tick);
            // 
            // timerDebugProcess
            // 
            this.timerDebugProcess.Enabled = true;
            this.timerDebugProcess.Interval = 1000;
            this.timerDebugProcess.Tick += new System.EventHandler(this.timerDebugProcess_Tick);
            // 
            // timerFakeDate
            // 
            this.timerFakeDate.Enabled = true;
            this.timerFakeDate.Interval = 500;
            this.timerFakeDate.Tick += new System.EventHandler(this.timerFakeDate_Tick);
            // 
            // cmenuProcList
            // 
            this.cmenuProcList.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.cmItemProcDetails,
            this.cmItemProcClear,
            this.cmItemProcRefresh});
            this.cmenuProcList.Name = "cmenuProcList";
            this.cmenuProcList.Size = new System.Drawing.Size(150, 70);
            this.cmenuProcList.Opening += new System.ComponentModel.CancelEventHandler(this.cmenuProcList_Opening);
            // 
            // cmItemProcDetails
            // 
            this.cmItemProcDetails.Name = "cmItemProcDetails";
            this.cmItemProcDetails.Size = new System.Drawing.Size(149, 22);
            this.cmItemProcDetails.Text = "Show details...";
            this.cmItemProcDetails.Click += new System.EventHandler(this.cmItemProcDetails_Click);
            // 
            // cmItemProcClear
            // 
            this.cmItemProcClear.Name = "cmItemProcClear";
            this.cmItemProcClear.Size = new System.Drawing.Size(149, 22);
            this.cmItemProcClear.Text = "Clear";
            this.cmItemProcClear.Click += new System.EventHandler(this.cmItemProcClear_Click);
            // 
            // cmItemProcRefresh
            // 
            this.cmItemProcRefresh.Name = "cmItemProcRefresh";
            this.cmItemProcRefresh.Size = new System.Drawing.Size(149, 22);
            this.cmItemProcRefresh.Text = "Refresh";
            this.cmItemProcRefresh.Click += new System.EventHandler(this.cmItemProcRefresh_Click);
            // 
            // cmenuServProp
            // 
            this.cmenuServProp.Items.AddRange(new System.Windows.Forms.ToolStripItem[] {
            this.cmenuServPropDefault,
            this.toolStripMenuItem1,
            this.cmenuServPropHex,
            this.cmenuServPropTime,
            this.cmenuServPropSN,
            this.cmenuServPropSubpath});
            this.cmenuServProp.Name = "cmenuServProp";
            this.cmenuServProp.Size = new System.Drawing.Size(119, 120);
            // 
            // cmenuServPropDefault
            // 
            this.cmenuServPropDefault.Name = "cmenuServPropDefault";
            this.cmenuServPropDefault.Size = new System.Drawing.Size(118, 22);
            this.cmenuServPropDefault.Text = "Default";
            this.cmenuServPropDefault.Click += new System.EventHandler(this.cmenuServPropDefault_Click);
            // 
            // toolStripMenuItem1
            // 
            this.toolStripMenuItem1.Name = "toolStripMenuItem1";
            this.toolStripMenuItem1.Size = new System.Drawing.Size(115, 6);
            // 
            // cmenuServPropHex
            // 
            this.cmenuServPropHex.Name = "cmenuServPropHex";
            this.cmenuServPropHex.Size = new System.Drawing.Size(118, 22);
            this.cmenuServPropHex.Text = "Hex";
            this.cmenuServPropHex.Click += new System.EventHandler(this.cmenuServPropDefault_Click);
            // 
            // cmenuServPropTime
            // 
            this.cmenuServPropTime.Name = "cmenuServPropTime";
            this.cmenuServPropTime.Size = new System.Drawing.Size(118, 22);
            this.cmenuServPropTime.Text = "time_t";
            this.cmenuServPropTime.Click += new System.EventHandler(this.cmenuServPropDefault_Click);
            // 
            // cmenuServPropSN
            // 
            this.cmenuServPropSN.Name = "cmenuServPropSN";
            this.cmenuServPropSN.Size = new System.Drawing.Size(118, 22);
            this.cmenuServPropSN.Text = "SN";
            this.cmenuServPropSN.Click += new System.EventHandler(this.cmenuServPropDefault_Click);
            // 
            // cmenuServPropSubpath
            // 
            this.cmenuServPropSubpath.Name = "cmenuServPropSubpath";
            this.cmenuServPropSubpath.Size = new System.Drawing.Size(118, 22);
            this.cmenuServPropSubpath.Text = "Subpath";
            this.cmenuServPropSubpath.Click += new System.EventHandler(this.cmenuServPropDefault_Click);
            // 
            // buttonMonitorClear
            // 
            this.buttonMonitorClear.Location = new System.Drawing.Point(81, 6);
            this.buttonMonitorClear.Name = "buttonMonitorClear";
            this.buttonMonitorClear.Size = new System.Drawing.Size(69, 29);
            this.buttonMonitorClear.TabIndex = 5;
            this.buttonMonitorClear.Text = "Clear All";
            this.buttonMonitorClear.UseVisualStyleBackColor = true;
            this.buttonMonitorClear.Click += new System.EventHandler(this.buttonMonitorClear_Click);
            // 
            // GUIDebugForm
            // 
            this.AutoScaleDimensions = new System.Drawing.SizeF(7F, 14F);
            this.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
            this.ClientSize = new System.Drawing.Size(893, 697);
            this.Controls.Add(this.tabControlMain);
            this.Font = new System.Drawing.Font("Tahoma", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
            this.Name = "GUIDebugForm";
            this.Text = "GUIDebug";
            this.FormClosing += new System.Windows.Forms.FormClosingEventHandler(this.GUIDebug_FormClosing);
            this.ResizeEnd += new System.EventHandler(this.GUIDebugForm_ResizeEnd);
            this.tabControlMain.ResumeLayout(false);
            this.tabAllControls.ResumeLayout(false);
            this.tabPhysicalNetwork.ResumeLayout(false);
            this.splitContainer1.Panel1.ResumeLayout(false);
            this.splitContainer1.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer1)).EndInit();
            this.splitContainer1.ResumeLayout(false);
            this.tabPageService.ResumeLayout(false);
            this.splitContainer4.Panel1.ResumeLayout(false);
            this.splitContainer4.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer4)).EndInit();
            this.splitContainer4.ResumeLayout(false);
            this.splitContainer2.Panel1.ResumeLayout(false);
            this.splitContainer2.Panel2.ResumeLayout(false);
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer2)).EndInit();
            this.splitContainer2.ResumeLayout(false);
            this.splitContainer3.Panel1.ResumeLayout(false);
            this.splitContainer3.Panel1.PerformLayout();
            this.splitContainer3.Panel2.ResumeLayout(false);
            this.splitContainer3.Panel2.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.splitContainer3)).EndInit();
            this.splitContainer3.ResumeLayout(false);
            this.tabPageUnitInfo.ResumeLayout(false);
            this.tabPageUnitInfo.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numInfoRefresh)).EndInit();
            this.tabPageProc.ResumeLayout(false);
            this.tabPageProc.PerformLayout();
            this.groupBoxProcSelectionOptions.ResumeLayout(false);
            this.groupBoxProcSelectionOptions.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericProcShowFrames)).EndInit();
            this.tabControlProc.ResumeLayout(false);
            this.tabPageProcLog.ResumeLayout(false);
            this.tabPageProcDetails.ResumeLayout(false);
            this.tabPageProcDetails.PerformLayout();
            this.tabPageUCF.ResumeLayout(false);
            this.gboxFakePassport.ResumeLayout(false);
            this.gboxFakePassport.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numericFakePassportTM)).EndInit();
            this.gboxFakeDate.ResumeLayout(false);
            this.gboxFakeDate.PerformLayout();
            this.groupBox1.ResumeLayout(false);
            this.groupBox1.PerformLayout();
            this.tabMonitor.ResumeLayout(false);
            this.tabMonitor.PerformLayout();
            ((System.ComponentModel.ISupportInitialize)(this.numMonitorFireMessage)).EndInit();
            this.cmenuProcList.ResumeLayout(false);
            this.cmenuServProp.ResumeLayout(false);
            this.ResumeLayout(false);

        }

        #endregion

        public System.Windows.Forms.TreeView treeControls;
        private System.Windows.Forms.PropertyGrid propertyGridControls;
        private System.Windows.Forms.Button buttonRefreshList;
        private System.Windows.Forms.Label label1;
        private System.Windows.Forms.Button buttonGoToUnit;
        private System.Windows.Forms.Button buttonExpandAll;
        private System.Windows.Forms.Button buttonCollapseAll;
        private System.Windows.Forms.TabControl tabControlMain;
        private System.Windows.Forms.TabPage tabAllControls;
        private System.Windows.Forms.TabPage tabPageUnitInfo;
        private System.Windows.Forms.Button buttonRefreshDebug;
		private System.Windows.Forms.Button buttonCollapseSelected;
        private System.Windows.Forms.Button buttonExpandSelected;
        private System.Windows.Forms.TextBox textUnitDebugInfo;
        private System.Windows.Forms.Label labelUnitDebugInfoName;
        private System.Windows.Forms.ComboBox comboDebugCats;
        private System.Windows.Forms.Label label2;
        private System.Windows.Forms.NumericUpDown numInfoRefresh;
        private System.Windows.Forms.CheckBox checkInfoAutoRefresh;
        private System.Windows.Forms.Timer timerInfoRefresh;
        private System.Windows.Forms.TabPage tabPageProc;
        private System.Windows.Forms.ListBox listProc;
        private System.Windows.Forms.Timer timerDebugProcess;
        private System.Windows.Forms.CheckBox checkProcDisableSelected;
        private System.Windows.Forms.CheckBox checkProcPauseSelected;
		private System.Windows.Forms.TabPage tabPageUCF;
        private System.Windows.Forms.TabPage tabPhysicalNetwork;
        private System.Windows.Forms.SplitContainer splitContainer1;
        private System.Windows.Forms.Button buttonNetworkRefresh;
        private System.Windows.Forms.TreeView treeViewNetwork;
        private System.Windows.Forms.PropertyGrid propertyGridNetwork;
        private System.Windows.Forms.Label labelNetworkItem;
		private System.Windows.Forms.CheckBox checkBoxFakeDate;
		private System.Windows.Forms.GroupBox gboxFakeDate;
		private System.Windows.Forms.DateTimePicker dtpFakeDate;
		private System.Windows.Forms.Label label3;
		private System.Windows.Forms.Timer timerFakeDate;
		private System.Windows.Forms.TabControl tabControlProc;
		private System.Windows.Forms.TabPage tabPageProcLog;
		private System.Windows.Forms.TabPage tabPageProcDetails;
		private System.Windows.Forms.TextBox textProcDetails;
		private System.Windows.Forms.Button buttonProcClearSelected;
		private System.Windows.Forms.Button buttonProcClearAll;
		private System.Windows.Forms.Button buttonProcDetails;
		private System.Windows.Forms.ContextMenuStrip cmenuProcList;
		private System.Windows.Forms.ToolStripMenuItem cmItemProcDetails;
		private System.Windows.Forms.ToolStripMenuItem cmItemProcClear;
		private System.Windows.Forms.ListView listViewProcLog;
		private System.Windows.Forms.Label label4;
		private System.Windows.Forms.NumericUpDown numericProcShowFrames;
		private System.Windows.Forms.ToolStripMenuItem cmItemProcRefresh;
		private System.Windows.Forms.CheckBox checkProcDisableAll;
		private System.Windows.Forms.GroupBox groupBoxProcSelectionOptions;
		private System.Windows.Forms.GroupBox gboxFakePassport;
		private System.Windows.Forms.NumericUpDown numericFakePassportTM;
		private System.Windows.Forms.CheckBox checkFakePassportTM;
        private System.Windows.Forms.Label labelFakeDateUsing;
        private System.Windows.Forms.TextBox textBox1;
        private System.Windows.Forms.GroupBox groupBox1;
        private System.Windows.Forms.Button buttonFakeDateSet;
        private System.Windows.Forms.Label labelFakeDateEdit;
		private System.Windows.Forms.TabPage tabPageService;
        private System.Windows.Forms.Button buttonServiceRefresh;
        private System.Windows.Forms.TreeView treeService;
        private System.Windows.Forms.ListView listServiceProps;
        private System.Windows.Forms.ColumnHeader columnServiceProperty;
        private System.Windows.Forms.ColumnHeader columnServiceValue;
        private System.Windows.Forms.SplitContainer splitContainer2;
		private System.Windows.Forms.SplitContainer splitContainer3;
        private System.Windows.Forms.TextBox textServicePropertyDetails;
        private System.Windows.Forms.SplitContainer splitContainer4;
        private System.Windows.Forms.ListView listServiceCaptures;
        private System.Windows.Forms.ColumnHeader columnServiceTime;
        private System.Windows.Forms.Button buttonServiceCopyXML;
        private System.Windows.Forms.Button buttonServiceClear;
        private System.Windows.Forms.Label labelServiceNodeName;
        private System.Windows.Forms.ContextMenuStrip cmenuServProp;
        private System.Windows.Forms.ToolStripMenuItem cmenuServPropDefault;
        private System.Windows.Forms.ToolStripSeparator toolStripMenuItem1;
        private System.Windows.Forms.ToolStripMenuItem cmenuServPropHex;
        private System.Windows.Forms.ToolStripMenuItem cmenuServPropTime;
        private System.Windows.Forms.ToolStripMenuItem cmenuServPropSN;
        private System.Windows.Forms.ToolStripMenuItem cmenuServPropSubpath;
        private System.Windows.Forms.TabPage tabMonitor;
        private System.Windows.Forms.Button buttonGetThing;
        private System.Windows.Forms.TextBox textMonitorOutput;
        private System.Windows.Forms.Button buttonMonitorStart;
        private System.Windows.Forms.NumericUpDown numMonitorFireMessage;
        private System.Windows.Forms.Button buttonMonitorFireMessage;
        private System.Windows.Forms.Button buttonMonitorClear;
    }
}
