Partial Class VM10
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl
        Me.TabVmStatus = New System.Windows.Forms.TabPage
        Me.grbRst = New System.Windows.Forms.GroupBox
        Me.clrCV = New valrevexCheckBox
        Me.grbVMonitor = New System.Windows.Forms.GroupBox
        Me.RingHealth = New valrevexLabel
        Me.lblHealth = New valrevexHeader
        Me.vioTotal = New valrevexLabel
        Me.lblVioTot = New valrevexHeader
        Me.vmTotal = New valrevexLabel
        Me.lblVmTot = New valrevexHeader
        Me.grbMonitor = New System.Windows.Forms.GroupBox
        Me.Remote1 = New valrevexLabel
        Me.UnitStatus = New valrevexLabel
        Me.lblUnitStatus = New valrevexHeader
        Me.lblRemote2 = New valrevexHeader
        Me.Remote2 = New valrevexLabel
        Me.lblRemote1 = New valrevexHeader
        Me.pllVoltage = New valrevexLabel
        Me.lblPll = New valrevexHeader
        Me.lblTemperature = New valrevexHeader
        Me.Temperature = New valrevexLabel
        Me.grbLocation = New System.Windows.Forms.GroupBox
        Me.Slot = New valrevexSpinBoxInt
        Me.Shelf = New valrevexSpinBoxInt
        Me.Rack = New valrevexSpinBoxInt
        Me.lblSlot = New valrevexHeader
        Me.lblShelf = New valrevexHeader
        Me.lblRack = New valrevexHeader
        Me.grbJifport = New System.Windows.Forms.GroupBox
        Me.lblUsageMode = New System.Windows.Forms.Label
        Me.cmUsage = New System.Windows.Forms.ContextMenu
        Me.cmUsageMbs = New System.Windows.Forms.MenuItem
        Me.cmUsagePer = New System.Windows.Forms.MenuItem
        Me.lblSrc = New System.Windows.Forms.Label
        Me.SourceR = New System.Windows.Forms.Label
        Me.SourceL = New System.Windows.Forms.Label
        Me.lblJifport = New valrevexHeader
        Me.JifportR = New valrevexCheckBox
        Me.JifportL = New valrevexCheckBox
        Me.JifRcvTestL = New valrevexLabel
        Me.JifRcvTestR = New valrevexLabel
        Me.JifXmtTestR = New valrevexComboBox
        Me.JifUsageInR = New valrevexLabel
        Me.JifUsageOutR = New valrevexLabel
        Me.JifCntR = New valrevexLabel
        Me.JifBerR = New valrevexLabel
        Me.JifStatusR = New valrevexLabel
        Me.JifVnaR = New valrevexLabel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.JifXmtTestL = New valrevexComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lblJpTestOut = New valrevexHeader
        Me.lblJpTestIn = New valrevexHeader
        Me.JifUsageInL = New valrevexLabel
        Me.lblUsageOut = New valrevexHeader
        Me.lblJpUsageIn = New valrevexHeader
        Me.JifCntL = New valrevexLabel
        Me.JifBerL = New valrevexLabel
        Me.lblJpCount = New valrevexHeader
        Me.lblJpBer = New valrevexHeader
        Me.JifStatusL = New valrevexLabel
        Me.lblJpStatus = New valrevexHeader
        Me.lblJpVna = New valrevexHeader
        Me.JifVnaL = New valrevexLabel
        Me.LJifUsageIn = New valrevexLabel
        Me.RJifUsageIn = New valrevexLabel
        Me.JifUsageOutL = New valrevexLabel
        Me.LJifUsageOut = New valrevexLabel
        Me.RJifUsageOut = New valrevexLabel
        Me.grbVport = New System.Windows.Forms.GroupBox
        Me.Vport4 = New valrevexCheckBox
        Me.Vport3 = New valrevexCheckBox
        Me.Vport2 = New valrevexCheckBox
        Me.Vport1 = New valrevexCheckBox
        Me.vp4Pdlbrd = New valrevexLabel
        Me.vp4Type = New valrevexLabel
        Me.vp3Pdlbrd = New valrevexLabel
        Me.vp3Type = New valrevexLabel
        Me.vp2Pdlbrd = New valrevexLabel
        Me.vp2Type = New valrevexLabel
        Me.vp1Pdlbrd = New valrevexLabel
        Me.vp1Type = New valrevexLabel
        Me.vpPdlBrd = New valrevexHeader
        Me.vpType = New valrevexHeader
        Me.vp4UsageOut = New valrevexLabel
        Me.vp4Cnt = New valrevexLabel
        Me.vp4UsageIn = New valrevexLabel
        Me.vp4Ber = New valrevexLabel
        Me.vp4Status = New valrevexLabel
        Me.vp4Vna = New valrevexLabel
        Me.vp3UsageOut = New valrevexLabel
        Me.vp3Cnt = New valrevexLabel
        Me.vp3UsageIn = New valrevexLabel
        Me.vp3Ber = New valrevexLabel
        Me.vp3Status = New valrevexLabel
        Me.vp3Vna = New valrevexLabel
        Me.vp2UsageOut = New valrevexLabel
        Me.vp2Cnt = New valrevexLabel
        Me.vp2UsageIn = New valrevexLabel
        Me.vp2Ber = New valrevexLabel
        Me.vp2Status = New valrevexLabel
        Me.vp2Vna = New valrevexLabel
        Me.vp1UsageOut = New valrevexLabel
        Me.vp1Cnt = New valrevexLabel
        Me.vp1UsageIn = New valrevexLabel
        Me.vp1Ber = New valrevexLabel
        Me.vp1Status = New valrevexLabel
        Me.vp1Vna = New valrevexLabel
        Me.lblvpUsageOut = New valrevexHeader
        Me.lblVpCnt = New valrevexHeader
        Me.lblvpUsageIn = New valrevexHeader
        Me.lblVpBer = New valrevexHeader
        Me.lblvpStatus = New valrevexHeader
        Me.lblVpVna = New valrevexHeader
        Me.UsageInVp1 = New valrevexLabel
        Me.UsageInVp2 = New valrevexLabel
        Me.UsageInVp3 = New valrevexLabel
        Me.UsageInVp4 = New valrevexLabel
        Me.UsageOutVp1 = New valrevexLabel
        Me.UsageOutVp2 = New valrevexLabel
        Me.UsageOutVp3 = New valrevexLabel
        Me.UsageOutVp4 = New valrevexLabel
        Me.grbsetup = New System.Windows.Forms.GroupBox
        Me.Sync = New valrevexComboBox
        Me.lblSync = New valrevexHeader
        Me.Vna = New valrevexSpinBoxText
        Me.BerThresh = New valrevexComboBox
        Me.lblBerThresh = New valrevexHeader
        Me.lblVna = New valrevexHeader
        Me.VmType = New valrevexComboBox
        Me.lblVmType = New valrevexHeader
        Me.TabJvtStatus = New System.Windows.Forms.TabPage
        Me.grbJvt = New System.Windows.Forms.GroupBox
        Me.Slot3 = New valrevexCheckBox
        Me.Slot4 = New valrevexCheckBox
        Me.Slot5 = New valrevexCheckBox
        Me.Slot6 = New valrevexCheckBox
        Me.Slot7 = New valrevexCheckBox
        Me.Slot2 = New valrevexCheckBox
        Me.Slot1 = New valrevexCheckBox
        Me.lblSep4 = New System.Windows.Forms.Label
        Me.lblSep5 = New System.Windows.Forms.Label
        Me.lblSep3 = New System.Windows.Forms.Label
        Me.lblSep2 = New System.Windows.Forms.Label
        Me.lblSep1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lblJvtSlot = New valrevexHeader
        Me.JvtXmtByte7L = New valrevexLabel
        Me.JvtXmtByte6L = New valrevexLabel
        Me.JvtXmtByte5L = New valrevexLabel
        Me.JvtXmtByte4L = New valrevexLabel
        Me.JvtXmtByte3L = New valrevexLabel
        Me.JvtXmtByte2L = New valrevexLabel
        Me.JvtXmtByte1L = New valrevexLabel
        Me.JvtFCnt7L = New valrevexLabel
        Me.JvtLCnt7L = New valrevexLabel
        Me.JvtFBer7L = New valrevexLabel
        Me.JvtLBer7L = New valrevexLabel
        Me.JvtRcvByte7L = New valrevexLabel
        Me.JvtStatus7L = New valrevexLabel
        Me.JvtVt7L = New valrevexLabel
        Me.JvtFCnt6L = New valrevexLabel
        Me.JvtLCnt6L = New valrevexLabel
        Me.JvtFBer6L = New valrevexLabel
        Me.JvtLBer6L = New valrevexLabel
        Me.JvtRcvByte6L = New valrevexLabel
        Me.JvtStatus6L = New valrevexLabel
        Me.JvtVt6L = New valrevexLabel
        Me.JvtFCnt5L = New valrevexLabel
        Me.JvtLCnt5L = New valrevexLabel
        Me.JvtFBer5L = New valrevexLabel
        Me.JvtLBer5L = New valrevexLabel
        Me.JvtRcvByte5L = New valrevexLabel
        Me.JvtStatus5L = New valrevexLabel
        Me.JvtVt5L = New valrevexLabel
        Me.JvtFCnt4L = New valrevexLabel
        Me.JvtLCnt4L = New valrevexLabel
        Me.JvtFBer4L = New valrevexLabel
        Me.JvtLBer4L = New valrevexLabel
        Me.JvtRcvByte4L = New valrevexLabel
        Me.JvtStatus4L = New valrevexLabel
        Me.JvtVt4L = New valrevexLabel
        Me.JvtFCnt3L = New valrevexLabel
        Me.JvtLCnt3L = New valrevexLabel
        Me.JvtFBer3L = New valrevexLabel
        Me.JvtLBer3L = New valrevexLabel
        Me.JvtRcvByte3L = New valrevexLabel
        Me.JvtStatus3L = New valrevexLabel
        Me.JvtVt3L = New valrevexLabel
        Me.JvtFCnt2L = New valrevexLabel
        Me.JvtLCnt2L = New valrevexLabel
        Me.JvtFBer2L = New valrevexLabel
        Me.JvtLBer2L = New valrevexLabel
        Me.JvtRcvByte2L = New valrevexLabel
        Me.JvtStatus2L = New valrevexLabel
        Me.JvtVt2L = New valrevexLabel
        Me.JvtFCnt1L = New valrevexLabel
        Me.JvtLCnt1L = New valrevexLabel
        Me.JvtFBer1L = New valrevexLabel
        Me.JvtLBer1L = New valrevexLabel
        Me.JvtRcvByte1L = New valrevexLabel
        Me.JvtStatus1L = New valrevexLabel
        Me.JvtVt1L = New valrevexLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblFCntL = New valrevexHeader
        Me.lblLCntL = New valrevexHeader
        Me.lblFBerL = New valrevexHeader
        Me.lblLBerL = New valrevexHeader
        Me.lblJvtRcvTestL = New valrevexHeader
        Me.lblJvtXmtByteL = New valrevexHeader
        Me.lblJvtStatusL = New valrevexHeader
        Me.lblJvtVtL = New valrevexHeader
        Me.JvtFCnt1R = New valrevexLabel
        Me.JvtLCnt1R = New valrevexLabel
        Me.JvtFBer1R = New valrevexLabel
        Me.JvtLBer1R = New valrevexLabel
        Me.JvtRcvByte1R = New valrevexLabel
        Me.JvtStatus1R = New valrevexLabel
        Me.JvtVt1R = New valrevexLabel
        Me.JvtXmtByte1R = New valrevexLabel
        Me.JvtFCnt2R = New valrevexLabel
        Me.JvtLCnt2R = New valrevexLabel
        Me.JvtFBer2R = New valrevexLabel
        Me.JvtLBer2R = New valrevexLabel
        Me.JvtRcvByte2R = New valrevexLabel
        Me.JvtStatus2R = New valrevexLabel
        Me.JvtVt2R = New valrevexLabel
        Me.JvtXmtByte2R = New valrevexLabel
        Me.JvtFCnt3R = New valrevexLabel
        Me.JvtLCnt3R = New valrevexLabel
        Me.JvtFBer3R = New valrevexLabel
        Me.JvtLBer3R = New valrevexLabel
        Me.JvtRcvByte3R = New valrevexLabel
        Me.JvtStatus3R = New valrevexLabel
        Me.JvtVt3R = New valrevexLabel
        Me.JvtXmtByte3R = New valrevexLabel
        Me.JvtFBer4R = New valrevexLabel
        Me.JvtLBer4R = New valrevexLabel
        Me.JvtRcvByte4R = New valrevexLabel
        Me.JvtStatus4R = New valrevexLabel
        Me.JvtVt4R = New valrevexLabel
        Me.JvtXmtByte4R = New valrevexLabel
        Me.JvtFCnt4R = New valrevexLabel
        Me.JvtLCnt4R = New valrevexLabel
        Me.JvtXmtByte5R = New valrevexLabel
        Me.JvtFCnt5R = New valrevexLabel
        Me.JvtLCnt5R = New valrevexLabel
        Me.JvtFBer5R = New valrevexLabel
        Me.JvtLBer5R = New valrevexLabel
        Me.JvtRcvByte5R = New valrevexLabel
        Me.JvtStatus5R = New valrevexLabel
        Me.JvtVt5R = New valrevexLabel
        Me.JvtXmtByte6R = New valrevexLabel
        Me.JvtFCnt6R = New valrevexLabel
        Me.JvtLCnt6R = New valrevexLabel
        Me.JvtFBer6R = New valrevexLabel
        Me.JvtLBer6R = New valrevexLabel
        Me.JvtRcvByte6R = New valrevexLabel
        Me.JvtStatus6R = New valrevexLabel
        Me.JvtVt6R = New valrevexLabel
        Me.JvtXmtByte7R = New valrevexLabel
        Me.JvtFCnt7R = New valrevexLabel
        Me.JvtLCnt7R = New valrevexLabel
        Me.JvtFBer7R = New valrevexLabel
        Me.JvtLBer7R = New valrevexLabel
        Me.JvtRcvByte7R = New valrevexLabel
        Me.JvtStatus7R = New valrevexLabel
        Me.JvtVt7R = New valrevexLabel
        Me.lblSep6 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TabJvtData = New System.Windows.Forms.TabPage
        Me.grbJvtSel = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Jvt7R = New System.Windows.Forms.RadioButton
        Me.Jvt6R = New System.Windows.Forms.RadioButton
        Me.Jvt5R = New System.Windows.Forms.RadioButton
        Me.Jvt4R = New System.Windows.Forms.RadioButton
        Me.Jvt3R = New System.Windows.Forms.RadioButton
        Me.Jvt2R = New System.Windows.Forms.RadioButton
        Me.Jvt1R = New System.Windows.Forms.RadioButton
        Me.Jvt7L = New System.Windows.Forms.RadioButton
        Me.Jvt6L = New System.Windows.Forms.RadioButton
        Me.Jvt5L = New System.Windows.Forms.RadioButton
        Me.Jvt4L = New System.Windows.Forms.RadioButton
        Me.Jvt3L = New System.Windows.Forms.RadioButton
        Me.Jvt2L = New System.Windows.Forms.RadioButton
        Me.Jvt1L = New System.Windows.Forms.RadioButton
        Me.pnlLegend = New System.Windows.Forms.Panel
        Me.lblV5 = New System.Windows.Forms.Label
        Me.lblV2 = New System.Windows.Forms.Label
        Me.lblV1 = New System.Windows.Forms.Label
        Me.grbJvtData = New System.Windows.Forms.GroupBox
        Me.jvtDataTable = New valrevexJvtData
        Me.lblNoAssigned = New System.Windows.Forms.Label
        Me.MainTabControl.SuspendLayout()
        Me.TabVmStatus.SuspendLayout()
        Me.grbRst.SuspendLayout()
        Me.grbVMonitor.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbLocation.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbJifport.SuspendLayout()
        Me.grbVport.SuspendLayout()
        Me.grbsetup.SuspendLayout()
        Me.TabJvtStatus.SuspendLayout()
        Me.grbJvt.SuspendLayout()
        Me.TabJvtData.SuspendLayout()
        Me.grbJvtSel.SuspendLayout()
        Me.pnlLegend.SuspendLayout()
        Me.grbJvtData.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "VMapper-10 (86411-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 422)
        Me.lblHelp.Size = New System.Drawing.Size(500, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabVmStatus)
        Me.MainTabControl.Controls.Add(Me.TabJvtStatus)
        Me.MainTabControl.Controls.Add(Me.TabJvtData)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(500, 396)
        Me.MainTabControl.TabIndex = 19
        Me.MainTabControl.Visible = False
        '
        'TabVmStatus
        '
        Me.TabVmStatus.Controls.Add(Me.grbRst)
        Me.TabVmStatus.Controls.Add(Me.grbVMonitor)
        Me.TabVmStatus.Controls.Add(Me.grbMonitor)
        Me.TabVmStatus.Controls.Add(Me.grbLocation)
        Me.TabVmStatus.Controls.Add(Me.grbJifport)
        Me.TabVmStatus.Controls.Add(Me.grbVport)
        Me.TabVmStatus.Controls.Add(Me.grbsetup)
        Me.TabVmStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVmStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabVmStatus.Name = "TabVmStatus"
        Me.TabVmStatus.Size = New System.Drawing.Size(492, 369)
        Me.TabVmStatus.TabIndex = 0
        Me.TabVmStatus.Text = "Main"
        Me.TabVmStatus.ToolTipText = "Main Unit Information"
        '
        'grbRst
        '
        Me.grbRst.Controls.Add(Me.clrCV)
        Me.grbRst.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbRst.Location = New System.Drawing.Point(2, 194)
        Me.grbRst.Name = "grbRst"
        Me.grbRst.Size = New System.Drawing.Size(236, 33)
        Me.grbRst.TabIndex = 88
        Me.grbRst.TabStop = False
        '
        'clrCV
        '
        Me.clrCV.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCV.BackColor = System.Drawing.SystemColors.Control
        Me.clrCV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCV.ForeColor = System.Drawing.Color.Black
        Me.clrCV.Location = New System.Drawing.Point(68, 10)
        Me.clrCV.Name = "clrCV"
        Me.clrCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCV.Size = New System.Drawing.Size(100, 18)
        Me.clrCV.TabIndex = 598
        Me.clrCV.Text = "Clear CV Counts"
        Me.clrCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCV.UseVisualStyleBackColor = False
        Me.clrCV.valrevexDisableBackColor = False
        Me.clrCV.valrevexDisableText = False
        Me.clrCV.valrevexDpName = "ClrCvCount"
        Me.clrCV.valrevexGrpIndex = 1
        Me.clrCV.Visible = False
        '
        'grbVMonitor
        '
        Me.grbVMonitor.Controls.Add(Me.RingHealth)
        Me.grbVMonitor.Controls.Add(Me.lblHealth)
        Me.grbVMonitor.Controls.Add(Me.vioTotal)
        Me.grbVMonitor.Controls.Add(Me.lblVioTot)
        Me.grbVMonitor.Controls.Add(Me.vmTotal)
        Me.grbVMonitor.Controls.Add(Me.lblVmTot)
        Me.grbVMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVMonitor.Location = New System.Drawing.Point(245, 194)
        Me.grbVMonitor.Name = "grbVMonitor"
        Me.grbVMonitor.Size = New System.Drawing.Size(246, 69)
        Me.grbVMonitor.TabIndex = 87
        Me.grbVMonitor.TabStop = False
        Me.grbVMonitor.Text = "Video Network Monitor"
        '
        'RingHealth
        '
        Me.RingHealth.BackColor = System.Drawing.SystemColors.Control
        Me.RingHealth.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RingHealth.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RingHealth.ForeColor = System.Drawing.Color.Black
        Me.RingHealth.FormatToType = valrevexLabel.FormatType.None
        Me.RingHealth.Location = New System.Drawing.Point(150, 48)
        Me.RingHealth.Name = "RingHealth"
        Me.RingHealth.Size = New System.Drawing.Size(88, 17)
        Me.RingHealth.TabIndex = 253
        Me.RingHealth.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RingHealth.valrevexDisableBackColor = False
        Me.RingHealth.valrevexDisableText = False
        Me.RingHealth.valrevexDpName = "RingHealth"
        Me.RingHealth.valrevexGrpIndex = 1
        '
        'lblHealth
        '
        Me.lblHealth.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHealth.Location = New System.Drawing.Point(6, 48)
        Me.lblHealth.Name = "lblHealth"
        Me.lblHealth.Size = New System.Drawing.Size(144, 17)
        Me.lblHealth.TabIndex = 252
        Me.lblHealth.Text = "Ring Health"
        Me.lblHealth.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblHealth.valrevexDpName = "RingHealth"
        Me.lblHealth.valrevexGrpIndex = 1
        '
        'vioTotal
        '
        Me.vioTotal.BackColor = System.Drawing.SystemColors.Control
        Me.vioTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vioTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vioTotal.ForeColor = System.Drawing.Color.Black
        Me.vioTotal.FormatToType = valrevexLabel.FormatType.None
        Me.vioTotal.Location = New System.Drawing.Point(150, 31)
        Me.vioTotal.Name = "vioTotal"
        Me.vioTotal.Size = New System.Drawing.Size(88, 17)
        Me.vioTotal.TabIndex = 251
        Me.vioTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vioTotal.valrevexDisableBackColor = False
        Me.vioTotal.valrevexDisableText = False
        Me.vioTotal.valrevexDpName = "TotalVideoIO"
        Me.vioTotal.valrevexGrpIndex = 1
        '
        'lblVioTot
        '
        Me.lblVioTot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVioTot.Location = New System.Drawing.Point(6, 31)
        Me.lblVioTot.Name = "lblVioTot"
        Me.lblVioTot.Size = New System.Drawing.Size(144, 17)
        Me.lblVioTot.TabIndex = 250
        Me.lblVioTot.Text = "Total Video I/O Units"
        Me.lblVioTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVioTot.valrevexDpName = "TotalVideoIO"
        Me.lblVioTot.valrevexGrpIndex = 1
        '
        'vmTotal
        '
        Me.vmTotal.BackColor = System.Drawing.SystemColors.Control
        Me.vmTotal.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.vmTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.vmTotal.ForeColor = System.Drawing.Color.Black
        Me.vmTotal.FormatToType = valrevexLabel.FormatType.None
        Me.vmTotal.Location = New System.Drawing.Point(150, 14)
        Me.vmTotal.Name = "vmTotal"
        Me.vmTotal.Size = New System.Drawing.Size(88, 17)
        Me.vmTotal.TabIndex = 249
        Me.vmTotal.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.vmTotal.valrevexDisableBackColor = False
        Me.vmTotal.valrevexDisableText = False
        Me.vmTotal.valrevexDpName = "TotalVMapper"
        Me.vmTotal.valrevexGrpIndex = 1
        '
        'lblVmTot
        '
        Me.lblVmTot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVmTot.Location = New System.Drawing.Point(6, 14)
        Me.lblVmTot.Name = "lblVmTot"
        Me.lblVmTot.Size = New System.Drawing.Size(144, 17)
        Me.lblVmTot.TabIndex = 248
        Me.lblVmTot.Text = "Total VMappers Units"
        Me.lblVmTot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVmTot.valrevexDpName = "TotalVMapper"
        Me.lblVmTot.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.Remote1)
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblRemote2)
        Me.grbMonitor.Controls.Add(Me.Remote2)
        Me.grbMonitor.Controls.Add(Me.lblRemote1)
        Me.grbMonitor.Controls.Add(Me.pllVoltage)
        Me.grbMonitor.Controls.Add(Me.lblPll)
        Me.grbMonitor.Controls.Add(Me.lblTemperature)
        Me.grbMonitor.Controls.Add(Me.Temperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbMonitor.Location = New System.Drawing.Point(244, 264)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(246, 104)
        Me.grbMonitor.TabIndex = 86
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = "Unit Monitor"
        '
        'Remote1
        '
        Me.Remote1.BackColor = System.Drawing.SystemColors.Control
        Me.Remote1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remote1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remote1.ForeColor = System.Drawing.Color.Black
        Me.Remote1.FormatToType = valrevexLabel.FormatType.None
        Me.Remote1.Location = New System.Drawing.Point(150, 31)
        Me.Remote1.Name = "Remote1"
        Me.Remote1.Size = New System.Drawing.Size(88, 17)
        Me.Remote1.TabIndex = 251
        Me.Remote1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Remote1.valrevexDisableBackColor = False
        Me.Remote1.valrevexDisableText = False
        Me.Remote1.valrevexDpName = "RemoteVideo1"
        Me.Remote1.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(150, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(88, 17)
        Me.UnitStatus.TabIndex = 601
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(6, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(144, 17)
        Me.lblUnitStatus.TabIndex = 600
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'lblRemote2
        '
        Me.lblRemote2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemote2.Location = New System.Drawing.Point(6, 48)
        Me.lblRemote2.Name = "lblRemote2"
        Me.lblRemote2.Size = New System.Drawing.Size(144, 17)
        Me.lblRemote2.TabIndex = 599
        Me.lblRemote2.Text = "Vport-F Type (slot J3)"
        Me.lblRemote2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemote2.valrevexDpName = "RemoteVideo2"
        Me.lblRemote2.valrevexGrpIndex = 1
        '
        'Remote2
        '
        Me.Remote2.BackColor = System.Drawing.SystemColors.Control
        Me.Remote2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Remote2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Remote2.ForeColor = System.Drawing.Color.Black
        Me.Remote2.FormatToType = valrevexLabel.FormatType.None
        Me.Remote2.Location = New System.Drawing.Point(150, 48)
        Me.Remote2.Name = "Remote2"
        Me.Remote2.Size = New System.Drawing.Size(88, 17)
        Me.Remote2.TabIndex = 598
        Me.Remote2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Remote2.valrevexDisableBackColor = False
        Me.Remote2.valrevexDisableText = False
        Me.Remote2.valrevexDpName = "RemoteVideo2"
        Me.Remote2.valrevexGrpIndex = 1
        '
        'lblRemote1
        '
        Me.lblRemote1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemote1.Location = New System.Drawing.Point(6, 31)
        Me.lblRemote1.Name = "lblRemote1"
        Me.lblRemote1.Size = New System.Drawing.Size(144, 17)
        Me.lblRemote1.TabIndex = 250
        Me.lblRemote1.Text = "Vport-F Type (slot J2)"
        Me.lblRemote1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRemote1.valrevexDpName = "RemoteVideo1"
        Me.lblRemote1.valrevexGrpIndex = 1
        '
        'pllVoltage
        '
        Me.pllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.pllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pllVoltage.ForeColor = System.Drawing.Color.Black
        Me.pllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.pllVoltage.Location = New System.Drawing.Point(150, 65)
        Me.pllVoltage.Name = "pllVoltage"
        Me.pllVoltage.Size = New System.Drawing.Size(88, 17)
        Me.pllVoltage.TabIndex = 245
        Me.pllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pllVoltage.valrevexDisableBackColor = False
        Me.pllVoltage.valrevexDisableText = False
        Me.pllVoltage.valrevexDpName = "PllVoltage"
        Me.pllVoltage.valrevexGrpIndex = 1
        '
        'lblPll
        '
        Me.lblPll.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPll.Location = New System.Drawing.Point(6, 65)
        Me.lblPll.Name = "lblPll"
        Me.lblPll.Size = New System.Drawing.Size(144, 17)
        Me.lblPll.TabIndex = 244
        Me.lblPll.Text = "PLL Voltage"
        Me.lblPll.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPll.valrevexDpName = "PllVoltage"
        Me.lblPll.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(6, 82)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(144, 17)
        Me.lblTemperature.TabIndex = 239
        Me.lblTemperature.Text = "Temperature"
        Me.lblTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTemperature.valrevexDpName = "UnitTemperature"
        Me.lblTemperature.valrevexGrpIndex = 1
        '
        'Temperature
        '
        Me.Temperature.BackColor = System.Drawing.SystemColors.Control
        Me.Temperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Temperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Temperature.ForeColor = System.Drawing.Color.Black
        Me.Temperature.FormatToType = valrevexLabel.FormatType.None
        Me.Temperature.Location = New System.Drawing.Point(150, 82)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(88, 17)
        Me.Temperature.TabIndex = 238
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'grbLocation
        '
        Me.grbLocation.Controls.Add(Me.Slot)
        Me.grbLocation.Controls.Add(Me.Shelf)
        Me.grbLocation.Controls.Add(Me.Rack)
        Me.grbLocation.Controls.Add(Me.lblSlot)
        Me.grbLocation.Controls.Add(Me.lblShelf)
        Me.grbLocation.Controls.Add(Me.lblRack)
        Me.grbLocation.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLocation.Location = New System.Drawing.Point(2, 329)
        Me.grbLocation.Name = "grbLocation"
        Me.grbLocation.Size = New System.Drawing.Size(236, 39)
        Me.grbLocation.TabIndex = 85
        Me.grbLocation.TabStop = False
        Me.grbLocation.Text = "Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(192, 14)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 243
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(116, 14)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 242
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(35, 14)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 241
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(166, 14)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(32, 21)
        Me.lblSlot.TabIndex = 246
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(84, 14)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(32, 21)
        Me.lblShelf.TabIndex = 245
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(6, 14)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(32, 21)
        Me.lblRack.TabIndex = 244
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbJifport
        '
        Me.grbJifport.Controls.Add(Me.lblUsageMode)
        Me.grbJifport.Controls.Add(Me.lblSrc)
        Me.grbJifport.Controls.Add(Me.SourceR)
        Me.grbJifport.Controls.Add(Me.SourceL)
        Me.grbJifport.Controls.Add(Me.lblJifport)
        Me.grbJifport.Controls.Add(Me.JifportR)
        Me.grbJifport.Controls.Add(Me.JifportL)
        Me.grbJifport.Controls.Add(Me.JifRcvTestL)
        Me.grbJifport.Controls.Add(Me.JifRcvTestR)
        Me.grbJifport.Controls.Add(Me.JifXmtTestR)
        Me.grbJifport.Controls.Add(Me.JifUsageInR)
        Me.grbJifport.Controls.Add(Me.JifUsageOutR)
        Me.grbJifport.Controls.Add(Me.JifCntR)
        Me.grbJifport.Controls.Add(Me.JifBerR)
        Me.grbJifport.Controls.Add(Me.JifStatusR)
        Me.grbJifport.Controls.Add(Me.JifVnaR)
        Me.grbJifport.Controls.Add(Me.Label7)
        Me.grbJifport.Controls.Add(Me.Label6)
        Me.grbJifport.Controls.Add(Me.JifXmtTestL)
        Me.grbJifport.Controls.Add(Me.Label5)
        Me.grbJifport.Controls.Add(Me.lblJpTestOut)
        Me.grbJifport.Controls.Add(Me.lblJpTestIn)
        Me.grbJifport.Controls.Add(Me.JifUsageInL)
        Me.grbJifport.Controls.Add(Me.lblUsageOut)
        Me.grbJifport.Controls.Add(Me.lblJpUsageIn)
        Me.grbJifport.Controls.Add(Me.JifCntL)
        Me.grbJifport.Controls.Add(Me.JifBerL)
        Me.grbJifport.Controls.Add(Me.lblJpCount)
        Me.grbJifport.Controls.Add(Me.lblJpBer)
        Me.grbJifport.Controls.Add(Me.JifStatusL)
        Me.grbJifport.Controls.Add(Me.lblJpStatus)
        Me.grbJifport.Controls.Add(Me.lblJpVna)
        Me.grbJifport.Controls.Add(Me.JifVnaL)
        Me.grbJifport.Controls.Add(Me.LJifUsageIn)
        Me.grbJifport.Controls.Add(Me.RJifUsageIn)
        Me.grbJifport.Controls.Add(Me.JifUsageOutL)
        Me.grbJifport.Controls.Add(Me.LJifUsageOut)
        Me.grbJifport.Controls.Add(Me.RJifUsageOut)
        Me.grbJifport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbJifport.Location = New System.Drawing.Point(2, -1)
        Me.grbJifport.Name = "grbJifport"
        Me.grbJifport.Size = New System.Drawing.Size(489, 84)
        Me.grbJifport.TabIndex = 84
        Me.grbJifport.TabStop = False
        Me.grbJifport.Text = "JIFports"
        '
        'lblUsageMode
        '
        Me.lblUsageMode.ContextMenu = Me.cmUsage
        Me.lblUsageMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsageMode.Location = New System.Drawing.Point(251, 8)
        Me.lblUsageMode.Name = "lblUsageMode"
        Me.lblUsageMode.Size = New System.Drawing.Size(79, 14)
        Me.lblUsageMode.TabIndex = 536
        Me.lblUsageMode.Text = "Usage (%)"
        Me.lblUsageMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmUsage
        '
        Me.cmUsage.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.cmUsageMbs, Me.cmUsagePer})
        '
        'cmUsageMbs
        '
        Me.cmUsageMbs.Index = 0
        Me.cmUsageMbs.Text = "Show Usage as Mb/s"
        '
        'cmUsagePer
        '
        Me.cmUsagePer.Index = 1
        Me.cmUsagePer.Text = "Show Usage as %"
        '
        'lblSrc
        '
        Me.lblSrc.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSrc.Location = New System.Drawing.Point(401, 22)
        Me.lblSrc.Name = "lblSrc"
        Me.lblSrc.Size = New System.Drawing.Size(80, 14)
        Me.lblSrc.TabIndex = 603
        Me.lblSrc.Text = "R# /N# /Port"
        Me.lblSrc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SourceR
        '
        Me.SourceR.BackColor = System.Drawing.SystemColors.Control
        Me.SourceR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SourceR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SourceR.Location = New System.Drawing.Point(401, 57)
        Me.SourceR.Name = "SourceR"
        Me.SourceR.Size = New System.Drawing.Size(80, 21)
        Me.SourceR.TabIndex = 602
        Me.SourceR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'SourceL
        '
        Me.SourceL.BackColor = System.Drawing.SystemColors.Control
        Me.SourceL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SourceL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.SourceL.Location = New System.Drawing.Point(401, 36)
        Me.SourceL.Name = "SourceL"
        Me.SourceL.Size = New System.Drawing.Size(80, 21)
        Me.SourceL.TabIndex = 601
        Me.SourceL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJifport
        '
        Me.lblJifport.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJifport.Location = New System.Drawing.Point(6, 22)
        Me.lblJifport.Name = "lblJifport"
        Me.lblJifport.Size = New System.Drawing.Size(42, 14)
        Me.lblJifport.TabIndex = 600
        Me.lblJifport.Text = "Enable"
        Me.lblJifport.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJifport.valrevexDpName = "PortJifAssigned"
        Me.lblJifport.valrevexGrpIndex = 1
        '
        'JifportR
        '
        Me.JifportR.BackColor = System.Drawing.SystemColors.Window
        Me.JifportR.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JifportR.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifportR.ForeColor = System.Drawing.Color.Black
        Me.JifportR.Location = New System.Drawing.Point(6, 57)
        Me.JifportR.Name = "JifportR"
        Me.JifportR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JifportR.Size = New System.Drawing.Size(32, 21)
        Me.JifportR.TabIndex = 599
        Me.JifportR.Text = "R"
        Me.JifportR.UseVisualStyleBackColor = False
        Me.JifportR.valrevexDisableBackColor = False
        Me.JifportR.valrevexDisableText = False
        Me.JifportR.valrevexDpArrayIndex = 1
        Me.JifportR.valrevexDpName = "PortJifAssigned"
        Me.JifportR.valrevexGrpIndex = 1
        '
        'JifportL
        '
        Me.JifportL.BackColor = System.Drawing.SystemColors.Window
        Me.JifportL.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.JifportL.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.JifportL.ForeColor = System.Drawing.Color.Black
        Me.JifportL.Location = New System.Drawing.Point(6, 36)
        Me.JifportL.Name = "JifportL"
        Me.JifportL.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.JifportL.Size = New System.Drawing.Size(32, 21)
        Me.JifportL.TabIndex = 598
        Me.JifportL.Text = "L"
        Me.JifportL.UseVisualStyleBackColor = False
        Me.JifportL.valrevexDisableBackColor = False
        Me.JifportL.valrevexDisableText = False
        Me.JifportL.valrevexDpName = "PortJifAssigned"
        Me.JifportL.valrevexGrpIndex = 1
        '
        'JifRcvTestL
        '
        Me.JifRcvTestL.BackColor = System.Drawing.SystemColors.Control
        Me.JifRcvTestL.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.JifRcvTestL.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.JifRcvTestL.ForeColor = System.Drawing.Color.Black
        Me.JifRcvTestL.FormatToType = valrevexLabel.FormatType.None
        Me.JifRcvTestL.Location = New System.Drawing.Point(324, 36)
        Me.JifRcvTestL.Name = "JifRcvTestL"
        Me.JifRcvTestL.Size = New System.Drawing.Size(30, 21)
        Me.JifRcvTestL.TabIndex = 597
        Me.JifRcvTestL.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.JifRcvTestL.valrevexDisableBackColor = False
        Me.JifRcvTestL.valrevexDisableText = False
        Me.JifRcvTestL.valrevexDpName = "JvtRcvByteL"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
        InitializeComponentPart7()
    End Sub

End Class
