using System.Windows.Forms;

namespace VALREVEX
{
  public partial class UnitDataCaptureForm : Form
  {
    private void InitializeComponent()
    {
      components = new System.ComponentModel.Container();
      System.ComponentModel.ComponentResourceManager resources = new System.ComponentModel.ComponentResourceManager(typeof(UnitDataCaptureForm));
      imageList1 = new System.Windows.Forms.ImageList(components);
      bgwCapture = new System.ComponentModel.BackgroundWorker();
      buttonResumePause = new System.Windows.Forms.Button();
      labelCaptureProgress = new System.Windows.Forms.Label();
      progressBarCapture = new System.Windows.Forms.ProgressBar();
      rtfProgress = new System.Windows.Forms.RichTextBox();
      panelQueue = new System.Windows.Forms.Panel();
      label1 = new System.Windows.Forms.Label();
      listViewQueue = new System.Windows.Forms.ListView();
      columnHeader1 = new System.Windows.Forms.ColumnHeader();
      columnHeader2 = new System.Windows.Forms.ColumnHeader();
      buttonQueueRemove = new System.Windows.Forms.Button();
      buttonQueueDown = new System.Windows.Forms.Button();
      buttonQueueUp = new System.Windows.Forms.Button();
      panelLog = new System.Windows.Forms.Panel();
      tabControl1 = new System.Windows.Forms.TabControl();
      tabPageCaptures = new System.Windows.Forms.TabPage();
      buttonClose = new System.Windows.Forms.Button();
      buttonSchedule = new System.Windows.Forms.Button();
      imageList2 = new System.Windows.Forms.ImageList(components);
      buttonProperties = new System.Windows.Forms.Button();
      buttonNew = new System.Windows.Forms.Button();
      buttonClone = new System.Windows.Forms.Button();
      listViewCaptures = new System.Windows.Forms.ListView();
      columnHeaderName = new System.Windows.Forms.ColumnHeader();
      columnHeaderSchedule = new System.Windows.Forms.ColumnHeader();
      columnHeaderLastRun = new System.Windows.Forms.ColumnHeader();
      buttonDelete = new System.Windows.Forms.Button();
      tabPageQueue = new System.Windows.Forms.TabPage();
      buttonCheckFolder = new System.Windows.Forms.Button();
      buttonViewOutputFolder = new System.Windows.Forms.Button();
      buttonChangeOutputFolder = new System.Windows.Forms.Button();
      textOutputFolder = new System.Windows.Forms.TextBox();
      label2 = new System.Windows.Forms.Label();
      contextMenuCaptures = new System.Windows.Forms.ContextMenuStrip(components);
      menuItemSendToQueue = new System.Windows.Forms.ToolStripMenuItem();
      toolStripSeparator1 = new System.Windows.Forms.ToolStripSeparator();
      deleteToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      cloneToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      propertiesToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      schedulingToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      folderBrowserDialog1 = new System.Windows.Forms.FolderBrowserDialog();
      contextMenuQueue = new System.Windows.Forms.ContextMenuStrip(components);
      moveUpToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      moveDownToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      toolStripSeparator2 = new System.Windows.Forms.ToolStripSeparator();
      removeToolStripMenuItem = new System.Windows.Forms.ToolStripMenuItem();
      panelQueue.SuspendLayout();
      panelLog.SuspendLayout();
      tabControl1.SuspendLayout();
      tabPageCaptures.SuspendLayout();
      tabPageQueue.SuspendLayout();
      contextMenuCaptures.SuspendLayout();
      contextMenuQueue.SuspendLayout();
      SuspendLayout();
      // 
      // imageList1
      // 
      imageList1.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("imageList1.ImageStream")));
      imageList1.TransparentColor = System.Drawing.Color.Transparent;
      imageList1.Images.SetKeyName(0, "imageCamera");
      imageList1.Images.SetKeyName(1, imageKeyPause);
      imageList1.Images.SetKeyName(2, imageKeyPlay);
      imageList1.Images.SetKeyName(3, "imageStop");
      imageList1.Images.SetKeyName(4, "imageCompareFolders");
      imageList1.Images.SetKeyName(5, "imageAddQueue");
      imageList1.Images.SetKeyName(6, "imageRemoveQueue");
      imageList1.Images.SetKeyName(7, "imageDown");
      imageList1.Images.SetKeyName(8, "imageUp");
      // 
      // bgwCapture
      // 
      bgwCapture.WorkerReportsProgress = true;
      bgwCapture.WorkerSupportsCancellation = true;
      bgwCapture.DoWork += new System.ComponentModel.DoWorkEventHandler(bgwCapture_DoWork);
      bgwCapture.ProgressChanged += new System.ComponentModel.ProgressChangedEventHandler(bgwCapture_ProgressChanged);
      bgwCapture.RunWorkerCompleted += new System.ComponentModel.RunWorkerCompletedEventHandler(bgwCapture_RunWorkerCompleted);
      // 
      // buttonResumePause
      // 
      buttonResumePause.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
      buttonResumePause.Enabled = false;
      buttonResumePause.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonResumePause.ImageIndex = 1;
      buttonResumePause.ImageList = imageList1;
      buttonResumePause.Location = new System.Drawing.Point(706, 456);
      buttonResumePause.Name = "buttonResumePause";
      buttonResumePause.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonResumePause.Size = new System.Drawing.Size(158, 29);
      buttonResumePause.TabIndex = 5;
      buttonResumePause.Text = " Pause Capture";
      buttonResumePause.UseVisualStyleBackColor = true;
      buttonResumePause.Click += new System.EventHandler(buttonResumePause_Click);
      // 
      // labelCaptureProgress
      // 
      labelCaptureProgress.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right);
      labelCaptureProgress.Location = new System.Drawing.Point(254, 431);
      labelCaptureProgress.Name = "labelCaptureProgress";
      labelCaptureProgress.Size = new System.Drawing.Size(605, 23);
      labelCaptureProgress.TabIndex = 7;
      labelCaptureProgress.Text = "No capture in progress";
      labelCaptureProgress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft;
      // 
      // progressBarCapture
      // 
      progressBarCapture.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left)
            | System.Windows.Forms.AnchorStyles.Right);
      progressBarCapture.Location = new System.Drawing.Point(254, 457);
      progressBarCapture.Name = "progressBarCapture";
      progressBarCapture.Size = new System.Drawing.Size(446, 29);
      progressBarCapture.TabIndex = 6;
      // 
      // rtfProgress
      // 
      rtfProgress.BackColor = System.Drawing.Color.White;
      rtfProgress.Dock = System.Windows.Forms.DockStyle.Fill;
      rtfProgress.Location = new System.Drawing.Point(0, 0);
      rtfProgress.Name = "rtfProgress";
      rtfProgress.ReadOnly = true;
      rtfProgress.Size = new System.Drawing.Size(608, 422);
      rtfProgress.TabIndex = 5;
      rtfProgress.Text = "";
      // 
      // panelQueue
      // 
      panelQueue.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left);
      panelQueue.Controls.Add(label1);
      panelQueue.Controls.Add(listViewQueue);
      panelQueue.Controls.Add(buttonQueueRemove);
      panelQueue.Controls.Add(buttonQueueDown);
      panelQueue.Controls.Add(buttonQueueUp);
      panelQueue.Location = new System.Drawing.Point(3, 6);
      panelQueue.Name = "panelQueue";
      panelQueue.Size = new System.Drawing.Size(245, 480);
      panelQueue.TabIndex = 3;
      panelQueue.TabStop = true;
      // 
      // label1
      // 
      label1.AutoSize = true;
      label1.Location = new System.Drawing.Point(3, 8);
      label1.Name = "label1";
      label1.Size = new System.Drawing.Size(134, 16);
      label1.TabIndex = 7;
      label1.Text = "Captures in queue:";
      // 
      // listViewQueue
      // 
      listViewQueue.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right);
      listViewQueue.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] { columnHeader1, columnHeader2 });
      listViewQueue.Font = new System.Drawing.Font("Verdana", 9F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      listViewQueue.FullRowSelect = true;
      listViewQueue.Location = new System.Drawing.Point(3, 38);
      listViewQueue.MultiSelect = false;
      listViewQueue.Name = "listViewQueue";
      listViewQueue.Size = new System.Drawing.Size(239, 410);
      listViewQueue.TabIndex = 6;
      listViewQueue.UseCompatibleStateImageBehavior = false;
      listViewQueue.View = System.Windows.Forms.View.Details;
      listViewQueue.MouseClick += new System.Windows.Forms.MouseEventHandler(listViewQueue_MouseClick);
      // 
      // columnHeader1
      // 
      columnHeader1.Text = "Capture";
      columnHeader1.Width = 137;
      // 
      // columnHeader2
      // 
      columnHeader2.Text = "Status";
      columnHeader2.Width = 97;
      // 
      // buttonQueueRemove
      // 
      buttonQueueRemove.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonQueueRemove.Font = new System.Drawing.Font("Verdana", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonQueueRemove.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonQueueRemove.ImageKey = "imageRemoveQueue";
      buttonQueueRemove.ImageList = imageList1;
      buttonQueueRemove.Location = new System.Drawing.Point(166, 454);
      buttonQueueRemove.Name = "buttonQueueRemove";
      buttonQueueRemove.Padding = new System.Windows.Forms.Padding(2, 0, 0, 0);
      buttonQueueRemove.Size = new System.Drawing.Size(76, 23);
      buttonQueueRemove.TabIndex = 5;
      buttonQueueRemove.Text = "   Remove";
      buttonQueueRemove.UseVisualStyleBackColor = true;
      buttonQueueRemove.Click += new System.EventHandler(buttonQueueRemove_Click);
      // 
      // buttonQueueDown
      // 
      buttonQueueDown.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonQueueDown.Font = new System.Drawing.Font("Verdana", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonQueueDown.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonQueueDown.ImageKey = "imageDown";
      buttonQueueDown.ImageList = imageList1;
      buttonQueueDown.Location = new System.Drawing.Point(84, 454);
      buttonQueueDown.Name = "buttonQueueDown";
      buttonQueueDown.Padding = new System.Windows.Forms.Padding(2, 0, 0, 0);
      buttonQueueDown.Size = new System.Drawing.Size(76, 23);
      buttonQueueDown.TabIndex = 3;
      buttonQueueDown.Text = "  Down";
      buttonQueueDown.UseVisualStyleBackColor = true;
      buttonQueueDown.Click += new System.EventHandler(buttonQueueDown_Click);
      // 
      // buttonQueueUp
      // 
      buttonQueueUp.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonQueueUp.Font = new System.Drawing.Font("Verdana", 7.5F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonQueueUp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonQueueUp.ImageKey = "imageUp";
      buttonQueueUp.ImageList = imageList1;
      buttonQueueUp.Location = new System.Drawing.Point(3, 454);
      buttonQueueUp.Name = "buttonQueueUp";
      buttonQueueUp.Padding = new System.Windows.Forms.Padding(2, 0, 0, 0);
      buttonQueueUp.Size = new System.Drawing.Size(76, 23);
      buttonQueueUp.TabIndex = 2;
      buttonQueueUp.Text = "Up";
      buttonQueueUp.UseVisualStyleBackColor = true;
      buttonQueueUp.Click += new System.EventHandler(buttonQueueUp_Click);
      // 
      // panelLog
      // 
      panelLog.Anchor = (System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right));
      panelLog.Controls.Add(rtfProgress);
      panelLog.Location = new System.Drawing.Point(254, 6);
      panelLog.Name = "panelLog";
      panelLog.Size = new System.Drawing.Size(608, 422);
      panelLog.TabIndex = 4;
      panelLog.TabStop = true;
      // 
      // tabControl1
      // 
      tabControl1.Controls.Add(tabPageCaptures);
      tabControl1.Controls.Add(tabPageQueue);
      tabControl1.Dock = System.Windows.Forms.DockStyle.Fill;
      tabControl1.Location = new System.Drawing.Point(5, 5);
      tabControl1.Name = "tabControl1";
      tabControl1.SelectedIndex = 0;
      tabControl1.Size = new System.Drawing.Size(878, 554);
      tabControl1.TabIndex = 8;
      // 
      // tabPageCaptures
      // 
      tabPageCaptures.Controls.Add(buttonClose);
      tabPageCaptures.Controls.Add(buttonSchedule);
      tabPageCaptures.Controls.Add(buttonProperties);
      tabPageCaptures.Controls.Add(buttonNew);
      tabPageCaptures.Controls.Add(buttonClone);
      tabPageCaptures.Controls.Add(listViewCaptures);
      tabPageCaptures.Controls.Add(buttonDelete);
      tabPageCaptures.Location = new System.Drawing.Point(4, 25);
      tabPageCaptures.Name = "tabPageCaptures";
      tabPageCaptures.Padding = new System.Windows.Forms.Padding(3);
      tabPageCaptures.Size = new System.Drawing.Size(870, 525);
      tabPageCaptures.TabIndex = 0;
      tabPageCaptures.Text = "Captures";
      tabPageCaptures.UseVisualStyleBackColor = true;
      // 
      // buttonClose
      // 
      buttonClose.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
      buttonClose.Location = new System.Drawing.Point(765, 489);
      buttonClose.Name = "buttonClose";
      buttonClose.Size = new System.Drawing.Size(99, 30);
      buttonClose.TabIndex = 51;
      buttonClose.Text = "Close";
      buttonClose.UseVisualStyleBackColor = true;
      buttonClose.Click += new System.EventHandler(buttonClose_Click);
      // 
      // buttonSchedule
      // 
      buttonSchedule.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonSchedule.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonSchedule.ImageKey = "imageSchedule";
      buttonSchedule.ImageList = imageList2;
      buttonSchedule.Location = new System.Drawing.Point(464, 489);
      buttonSchedule.Name = "buttonSchedule";
      buttonSchedule.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonSchedule.Size = new System.Drawing.Size(131, 30);
      buttonSchedule.TabIndex = 50;
      buttonSchedule.Text = "   Scheduling...";
      buttonSchedule.UseVisualStyleBackColor = true;
      buttonSchedule.Click += new System.EventHandler(buttonSchedule_Click);
      // 
      // imageList2
      // 
      imageList2.ImageStream = ((System.Windows.Forms.ImageListStreamer)(resources.GetObject("imageList2.ImageStream")));
      imageList2.TransparentColor = System.Drawing.Color.Transparent;
      imageList2.Images.SetKeyName(0, "imageCancel");
      imageList2.Images.SetKeyName(1, "imageCreate");
      imageList2.Images.SetKeyName(2, "imageQueue");
      imageList2.Images.SetKeyName(3, "imageCopy");
      imageList2.Images.SetKeyName(4, "imageNodes");
      imageList2.Images.SetKeyName(5, "imageSchedule");
      imageList2.Images.SetKeyName(6, "imageProperties");
      // 
      // buttonProperties
      // 
      buttonProperties.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonProperties.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonProperties.ImageKey = "imageProperties";
      buttonProperties.ImageList = imageList2;
      buttonProperties.Location = new System.Drawing.Point(327, 489);
      buttonProperties.Name = "buttonProperties";
      buttonProperties.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonProperties.Size = new System.Drawing.Size(131, 30);
      buttonProperties.TabIndex = 49;
      buttonProperties.Text = "   Properties...";
      buttonProperties.UseVisualStyleBackColor = true;
      buttonProperties.Click += new System.EventHandler(buttonProperties_Click);
      // 
      // buttonNew
      // 
      buttonNew.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonNew.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonNew.ImageIndex = 1;
      buttonNew.ImageList = imageList2;
      buttonNew.Location = new System.Drawing.Point(6, 489);
      buttonNew.Name = "buttonNew";
      buttonNew.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonNew.Size = new System.Drawing.Size(101, 30);
      buttonNew.TabIndex = 46;
      buttonNew.Text = "   Add...";
      buttonNew.UseVisualStyleBackColor = true;
      buttonNew.Click += new System.EventHandler(buttonNew_Click);
      // 
      // buttonClone
      // 
      buttonClone.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonClone.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonClone.ImageIndex = 3;
      buttonClone.ImageList = imageList2;
      buttonClone.Location = new System.Drawing.Point(220, 489);
      buttonClone.Name = "buttonClone";
      buttonClone.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonClone.Size = new System.Drawing.Size(101, 30);
      buttonClone.TabIndex = 48;
      buttonClone.Text = "   Clone";
      buttonClone.UseVisualStyleBackColor = true;
      buttonClone.Click += new System.EventHandler(buttonClone_Click);
      // 
      // listViewCaptures
      // 
      listViewCaptures.Anchor = (System.Windows.Forms.AnchorStyles)((((System.Windows.Forms.AnchorStyles.Top | System.Windows.Forms.AnchorStyles.Bottom) | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right));
      listViewCaptures.Columns.AddRange(new System.Windows.Forms.ColumnHeader[] { columnHeaderName, columnHeaderSchedule, columnHeaderLastRun });
      listViewCaptures.FullRowSelect = true;
      listViewCaptures.HideSelection = false;
      listViewCaptures.Location = new System.Drawing.Point(6, 6);
      listViewCaptures.MultiSelect = false;
      listViewCaptures.Name = "listViewCaptures";
      listViewCaptures.Size = new System.Drawing.Size(858, 477);
      listViewCaptures.TabIndex = 35;
      listViewCaptures.UseCompatibleStateImageBehavior = false;
      listViewCaptures.View = System.Windows.Forms.View.Details;
      listViewCaptures.MouseClick += new System.Windows.Forms.MouseEventHandler(listViewCaptures_MouseClick);
      // 
      // columnHeaderName
      // 
      columnHeaderName.Text = "Name";
      columnHeaderName.Width = 226;
      // 
      // columnHeaderSchedule
      // 
      columnHeaderSchedule.Text = "Scheduled for...";
      columnHeaderSchedule.Width = 398;
      // 
      // columnHeaderLastRun
      // 
      columnHeaderLastRun.Text = "Last Run";
      columnHeaderLastRun.Width = 200;
      // 
      // buttonDelete
      // 
      buttonDelete.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      buttonDelete.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft;
      buttonDelete.ImageIndex = 0;
      buttonDelete.ImageList = imageList2;
      buttonDelete.Location = new System.Drawing.Point(113, 489);
      buttonDelete.Name = "buttonDelete";
      buttonDelete.Padding = new System.Windows.Forms.Padding(4, 0, 0, 0);
      buttonDelete.Size = new System.Drawing.Size(101, 30);
      buttonDelete.TabIndex = 47;
      buttonDelete.Text = "   Delete";
      buttonDelete.UseVisualStyleBackColor = true;
      buttonDelete.Click += new System.EventHandler(buttonDelete_Click);
      // 
      // tabPageQueue
      // 
      tabPageQueue.Controls.Add(buttonCheckFolder);
      tabPageQueue.Controls.Add(buttonViewOutputFolder);
      tabPageQueue.Controls.Add(buttonChangeOutputFolder);
      tabPageQueue.Controls.Add(textOutputFolder);
      tabPageQueue.Controls.Add(label2);
      tabPageQueue.Controls.Add(panelLog);
      tabPageQueue.Controls.Add(labelCaptureProgress);
      tabPageQueue.Controls.Add(buttonResumePause);
      tabPageQueue.Controls.Add(panelQueue);
      tabPageQueue.Controls.Add(progressBarCapture);
      tabPageQueue.Location = new System.Drawing.Point(4, 25);
      tabPageQueue.Name = "tabPageQueue";
      tabPageQueue.Padding = new System.Windows.Forms.Padding(3);
      tabPageQueue.Size = new System.Drawing.Size(870, 525);
      tabPageQueue.TabIndex = 1;
      tabPageQueue.Text = "Queue";
      tabPageQueue.UseVisualStyleBackColor = true;
      // 
      // buttonCheckFolder
      // 
      buttonCheckFolder.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
      buttonCheckFolder.Font = new System.Drawing.Font("Verdana", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonCheckFolder.Location = new System.Drawing.Point(745, 492);
      buttonCheckFolder.Name = "buttonCheckFolder";
      buttonCheckFolder.Size = new System.Drawing.Size(117, 23);
      buttonCheckFolder.TabIndex = 12;
      buttonCheckFolder.Text = "Check Folder...";
      buttonCheckFolder.UseVisualStyleBackColor = true;
      buttonCheckFolder.Click += new System.EventHandler(buttonCheckFolder_Click);
      // 
      // buttonViewOutputFolder
      // 
      buttonViewOutputFolder.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
      buttonViewOutputFolder.Font = new System.Drawing.Font("Verdana", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonViewOutputFolder.Location = new System.Drawing.Point(641, 492);
      buttonViewOutputFolder.Name = "buttonViewOutputFolder";
      buttonViewOutputFolder.Size = new System.Drawing.Size(98, 23);
      buttonViewOutputFolder.TabIndex = 11;
      buttonViewOutputFolder.Text = "View Folder";
      buttonViewOutputFolder.UseVisualStyleBackColor = true;
      buttonViewOutputFolder.Click += new System.EventHandler(buttonViewOutputFolder_Click);
      // 
      // buttonChangeOutputFolder
      // 
      buttonChangeOutputFolder.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Right));
      buttonChangeOutputFolder.Font = new System.Drawing.Font("Verdana", 8F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      buttonChangeOutputFolder.Location = new System.Drawing.Point(547, 492);
      buttonChangeOutputFolder.Name = "buttonChangeOutputFolder";
      buttonChangeOutputFolder.Size = new System.Drawing.Size(88, 23);
      buttonChangeOutputFolder.TabIndex = capture_MaxPasses;
      buttonChangeOutputFolder.Text = "Change...";
      buttonChangeOutputFolder.UseVisualStyleBackColor = true;
      buttonChangeOutputFolder.Click += new System.EventHandler(buttonChangeOutputFolder_Click);
      // 
      // textOutputFolder
      // 
      textOutputFolder.Anchor = (System.Windows.Forms.AnchorStyles)(((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left) | System.Windows.Forms.AnchorStyles.Right));
      textOutputFolder.Location = new System.Drawing.Point(114, 492);
      textOutputFolder.Name = "textOutputFolder";
      textOutputFolder.ReadOnly = true;
      textOutputFolder.Size = new System.Drawing.Size(427, 23);
      textOutputFolder.TabIndex = 9;
      // 
      // label2
      // 
      label2.Anchor = (System.Windows.Forms.AnchorStyles)((System.Windows.Forms.AnchorStyles.Bottom | System.Windows.Forms.AnchorStyles.Left));
      label2.AutoSize = true;
      label2.Location = new System.Drawing.Point(6, 495);
      label2.Name = "label2";
      label2.Size = new System.Drawing.Size(102, 16);
      label2.TabIndex = 8;
      label2.Text = "Output folder:";
      // 
      // contextMenuCaptures
      // 
      contextMenuCaptures.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { menuItemSendToQueue, toolStripSeparator1, deleteToolStripMenuItem, cloneToolStripMenuItem, propertiesToolStripMenuItem, schedulingToolStripMenuItem });
      contextMenuCaptures.Name = "contextMenuCaptures";
      contextMenuCaptures.Size = new System.Drawing.Size(151, 120);
      contextMenuCaptures.Opening += new System.ComponentModel.CancelEventHandler(contextMenuCaptures_Opening);
      // 
      // menuItemSendToQueue
      // 
      menuItemSendToQueue.Image = ((System.Drawing.Image)(resources.GetObject("menuItemSendToQueue.Image")));
      menuItemSendToQueue.Name = "menuItemSendToQueue";
      menuItemSendToQueue.Size = new System.Drawing.Size(150, 22);
      menuItemSendToQueue.Text = "Send to queue";
      menuItemSendToQueue.Click += new System.EventHandler(menuItemSendToQueue_Click);
      // 
      // toolStripSeparator1
      // 
      toolStripSeparator1.Name = "toolStripSeparator1";
      toolStripSeparator1.Size = new System.Drawing.Size(147, 6);
      // 
      // deleteToolStripMenuItem
      // 
      deleteToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("deleteToolStripMenuItem.Image")));
      deleteToolStripMenuItem.Name = "deleteToolStripMenuItem";
      deleteToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
      deleteToolStripMenuItem.Text = "Delete";
      deleteToolStripMenuItem.Click += new System.EventHandler(deleteToolStripMenuItem_Click);
      // 
      // cloneToolStripMenuItem
      // 
      cloneToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("cloneToolStripMenuItem.Image")));
      cloneToolStripMenuItem.Name = "cloneToolStripMenuItem";
      cloneToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
      cloneToolStripMenuItem.Text = "Clone";
      cloneToolStripMenuItem.Click += new System.EventHandler(cloneToolStripMenuItem_Click);
      // 
      // propertiesToolStripMenuItem
      // 
      propertiesToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("propertiesToolStripMenuItem.Image")));
      propertiesToolStripMenuItem.Name = "propertiesToolStripMenuItem";
      propertiesToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
      propertiesToolStripMenuItem.Text = "Properties...";
      propertiesToolStripMenuItem.Click += new System.EventHandler(propertiesToolStripMenuItem_Click);
      // 
      // schedulingToolStripMenuItem
      // 
      schedulingToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("schedulingToolStripMenuItem.Image")));
      schedulingToolStripMenuItem.Name = "schedulingToolStripMenuItem";
      schedulingToolStripMenuItem.Size = new System.Drawing.Size(150, 22);
      schedulingToolStripMenuItem.Text = "Scheduling...";
      schedulingToolStripMenuItem.Click += new System.EventHandler(schedulingToolStripMenuItem_Click);
      // 
      // contextMenuQueue
      // 
      contextMenuQueue.Items.AddRange(new System.Windows.Forms.ToolStripItem[] { moveUpToolStripMenuItem, moveDownToolStripMenuItem, toolStripSeparator2, removeToolStripMenuItem });
      contextMenuQueue.Name = "contextMenuQueue";
      contextMenuQueue.Size = new System.Drawing.Size(139, 76);
      contextMenuQueue.Opening += new System.ComponentModel.CancelEventHandler(contextMenuQueue_Opening);
      // 
      // moveUpToolStripMenuItem
      // 
      moveUpToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("moveUpToolStripMenuItem.Image")));
      moveUpToolStripMenuItem.Name = "moveUpToolStripMenuItem";
      moveUpToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
      moveUpToolStripMenuItem.Text = "Move Up";
      moveUpToolStripMenuItem.Click += new System.EventHandler(moveUpToolStripMenuItem_Click);
      // 
      // moveDownToolStripMenuItem
      // 
      moveDownToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("moveDownToolStripMenuItem.Image")));
      moveDownToolStripMenuItem.Name = "moveDownToolStripMenuItem";
      moveDownToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
      moveDownToolStripMenuItem.Text = "Move Down";
      moveDownToolStripMenuItem.Click += new System.EventHandler(moveDownToolStripMenuItem_Click);
      // 
      // toolStripSeparator2
      // 
      toolStripSeparator2.Name = "toolStripSeparator2";
      toolStripSeparator2.Size = new System.Drawing.Size(135, 6);
      // 
      // removeToolStripMenuItem
      // 
      removeToolStripMenuItem.Image = ((System.Drawing.Image)(resources.GetObject("removeToolStripMenuItem.Image")));
      removeToolStripMenuItem.Name = "removeToolStripMenuItem";
      removeToolStripMenuItem.Size = new System.Drawing.Size(138, 22);
      removeToolStripMenuItem.Text = "Remove";
      removeToolStripMenuItem.Click += new System.EventHandler(removeToolStripMenuItem_Click);
      // 
      // UnitDataCaptureForm
      // 
      AutoScaleDimensions = new System.Drawing.SizeF(8F, 16F);
      AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font;
      ClientSize = new System.Drawing.Size(888, 564);
      Controls.Add(tabControl1);
      Font = new System.Drawing.Font("Verdana", 9.75F, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, ((byte)(0)));
      Margin = new System.Windows.Forms.Padding(4);
      MinimumSize = new System.Drawing.Size(500, 300);
      Name = "UnitDataCaptureForm";
      Padding = new System.Windows.Forms.Padding(5);
      Text = "Unit and Traffic Data Capturing";
      FormClosing += new System.Windows.Forms.FormClosingEventHandler(UnitDataCaptureForm_FormClosing);
      Load += new System.EventHandler(UnitTrafficDataCapture_Load);
      panelQueue.ResumeLayout(false);
      panelQueue.PerformLayout();
      panelLog.ResumeLayout(false);
      tabControl1.ResumeLayout(false);
      tabPageCaptures.ResumeLayout(false);
      tabPageQueue.ResumeLayout(false);
      tabPageQueue.PerformLayout();
      contextMenuCaptures.ResumeLayout(false);
      contextMenuQueue.ResumeLayout(false);
      ResumeLayout(false);
    }
  }
}
