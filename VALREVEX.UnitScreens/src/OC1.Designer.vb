Imports valrevexObjects
Imports VALREVEX

Partial Class OC1
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.grbUnitMonitorOptics = New System.Windows.Forms.GroupBox()
        Me.FotTemperature = New valrevexLabel()
        Me.lblFotTemperature = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.UnitStatus = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.STSStatus = New valrevexLabel()
        Me.SectionStatus = New valrevexLabel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.B3Count = New valrevexLabel()
        Me.B3Ber = New valrevexLabel()
        Me.ValrevexHeader3 = New valrevexHeader()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexCheckBox1 = New valrevexCheckBox()
        Me.B1CountFe = New valrevexLabel()
        Me.B1BerFe = New valrevexLabel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.B1Count = New valrevexLabel()
        Me.B1Ber = New valrevexLabel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.SyncStatusByte = New valrevexComboBox()
        Me.lblSyncStatusByte = New valrevexHeader()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.PllVoltage = New valrevexLabel()
        Me.ReceivedCLKOK = New valrevexLabel()
        Me.SyncMode = New valrevexLabel()
        Me.lblSyncMode = New valrevexHeader()
        Me.SyncType = New valrevexComboBox()
        Me.lblSyncType = New valrevexHeader()
        Me.lblReceivedCLKOK = New valrevexHeader()
        Me.lblPllVoltage = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ForceAis = New valrevexComboBox()
        Me.LoopbackLeft = New valrevexComboBox()
        Me.lblForceAis = New valrevexHeader()
        Me.LoopbackRight = New valrevexComboBox()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.FotId = New valrevexLabel()
        Me.lblFotId = New valrevexHeader()
        Me.OpticLevelFail = New valrevexSpinBoxText()
        Me.lblLaserCurrent = New valrevexHeader()
        Me.LaserCurrent = New valrevexLabel()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.lblOpticLevelFail = New valrevexHeader()
        Me.OpticLevelAlm = New valrevexSpinBoxText()
        Me.lblOpticLevelAlm = New valrevexHeader()
        Me.grbSTS = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.ValrevexHeader6 = New valrevexHeader()
        Me.grbUnitMonitorSTS = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel3 = New valrevexLabel()
        Me.ValrevexLabel4 = New valrevexLabel()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.ValrevexHeader7 = New valrevexHeader()
        Me.tabJifPorts = New System.Windows.Forms.TabPage()
        Me.grpPortX = New System.Windows.Forms.GroupBox()
        Me.ValrevexJIFport = New valrevexJIFport()
        Me.TabVT = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.VtType = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtJifPort = New valrevexHeader()
        Me.ColumnChNums = New EnumColumn()
        Me.lblvt = New System.Windows.Forms.Label()
        Me.VtTest = New Global.VALREVEX.valrevexGridColumn()
        Me.VtRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.VtOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.VtStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtType = New valrevexHeader()
        Me.lblVtTest = New valrevexHeader()
        Me.lblVtRdi = New valrevexHeader()
        Me.lblVtOnline = New valrevexHeader()
        Me.lblVtStatus = New valrevexHeader()
        Me.lblVtJifPortSlot = New valrevexHeader()
        Me.TabHistory = New System.Windows.Forms.TabPage()
        Me.grpB2Hist = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.ErrorHist = New Global.VALREVEX.valrevexErrorHist()
        Me.ValrevexCheckBox2 = New valrevexCheckBox()
        Me.B3CellPeriod = New valrevexComboBox()
        Me.lblB1CellPeriod = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.tabUnit.SuspendLayout()
        Me.grbUnitMonitorOptics.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.grbSTS.SuspendLayout()
        Me.grbUnitMonitorSTS.SuspendLayout()
        Me.tabJifPorts.SuspendLayout()
        Me.grpPortX.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.TabHistory.SuspendLayout()
        Me.grpB2Hist.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(522, 24)
        Me.lblUnitName.Text = "OC-1 (86433)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 429)
        Me.lblHelp.Size = New System.Drawing.Size(522, 48)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabUnit)
        Me.MainTabControl.Controls.Add(Me.tabJifPorts)
        Me.MainTabControl.Controls.Add(Me.TabVT)
        Me.MainTabControl.Controls.Add(Me.TabHistory)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.ItemSize = New System.Drawing.Size(42, 19)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(520, 404)
        Me.MainTabControl.TabIndex = 17
        Me.MainTabControl.Visible = False
        '
        'tabUnit
        '
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Controls.Add(Me.grbUnitMonitorOptics)
        Me.tabUnit.Controls.Add(Me.GroupBox3)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.GroupBox1)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Controls.Add(Me.grbSTS)
        Me.tabUnit.Controls.Add(Me.grbUnitMonitorSTS)
        Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabUnit.Location = New System.Drawing.Point(4, 23)
        Me.tabUnit.Name = "tabUnit"
        Me.tabUnit.Size = New System.Drawing.Size(512, 377)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'grbUnitMonitorOptics
        '
        Me.grbUnitMonitorOptics.Controls.Add(Me.FotTemperature)
        Me.grbUnitMonitorOptics.Controls.Add(Me.lblFotTemperature)
        Me.grbUnitMonitorOptics.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitorOptics.Controls.Add(Me.UnitStatus)
        Me.grbUnitMonitorOptics.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitorOptics.Controls.Add(Me.lblUnitStatus)
        Me.grbUnitMonitorOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitMonitorOptics.Location = New System.Drawing.Point(252, 149)
        Me.grbUnitMonitorOptics.Name = "grbUnitMonitorOptics"
        Me.grbUnitMonitorOptics.Size = New System.Drawing.Size(245, 93)
        Me.grbUnitMonitorOptics.TabIndex = 48
        Me.grbUnitMonitorOptics.TabStop = False
        Me.grbUnitMonitorOptics.Text = " Unit Monitor"
        '
        'FotTemperature
        '
        Me.FotTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.FotTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotTemperature.ForeColor = System.Drawing.Color.Black
        Me.FotTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.FotTemperature.Location = New System.Drawing.Point(120, 44)
        Me.FotTemperature.Name = "FotTemperature"
        Me.FotTemperature.Size = New System.Drawing.Size(120, 21)
        Me.FotTemperature.TabIndex = 30
        Me.FotTemperature.Text = "-"
        Me.FotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotTemperature.valrevexDisableBackColor = False
        Me.FotTemperature.valrevexDisableText = False
        Me.FotTemperature.valrevexDpName = "FotTemperature"
        Me.FotTemperature.valrevexGrpIndex = 1
        '
        'lblFotTemperature
        '
        Me.lblFotTemperature.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotTemperature.Location = New System.Drawing.Point(8, 44)
        Me.lblFotTemperature.Name = "lblFotTemperature"
        Me.lblFotTemperature.Size = New System.Drawing.Size(144, 21)
        Me.lblFotTemperature.TabIndex = 31
        Me.lblFotTemperature.Text = "FOT Temperature"
        Me.lblFotTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotTemperature.valrevexDpName = "FotTemperature"
        Me.lblFotTemperature.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 67)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.UnitTemperature.TabIndex = 31
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(120, 21)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(120, 21)
        Me.UnitStatus.TabIndex = 32
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 67)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(144, 21)
        Me.lblUnitTemperature.TabIndex = 30
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 21)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(144, 21)
        Me.lblUnitStatus.TabIndex = 29
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.STSStatus)
        Me.GroupBox3.Controls.Add(Me.SectionStatus)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label4)
        Me.GroupBox3.Controls.Add(Me.Label1)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Controls.Add(Me.B3Count)
        Me.GroupBox3.Controls.Add(Me.B3Ber)
        Me.GroupBox3.Controls.Add(Me.ValrevexHeader3)
        Me.GroupBox3.Controls.Add(Me.ValrevexComboBox1)
        Me.GroupBox3.Controls.Add(Me.ValrevexCheckBox1)
        Me.GroupBox3.Controls.Add(Me.B1CountFe)
        Me.GroupBox3.Controls.Add(Me.B1BerFe)
        Me.GroupBox3.Controls.Add(Me.Label11)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.B1Count)
        Me.GroupBox3.Controls.Add(Me.B1Ber)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.Label17)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox3.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(491, 128)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = " Signal Status"
        '
        'STSStatus
        '
        Me.STSStatus.BackColor = System.Drawing.SystemColors.Control
        Me.STSStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.STSStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.STSStatus.ForeColor = System.Drawing.Color.Black
        Me.STSStatus.FormatToType = valrevexLabel.FormatType.None
        Me.STSStatus.Location = New System.Drawing.Point(110, 62)
        Me.STSStatus.Name = "STSStatus"
        Me.STSStatus.Size = New System.Drawing.Size(66, 18)
        Me.STSStatus.TabIndex = 357
        Me.STSStatus.Text = "-"
        Me.STSStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.STSStatus.valrevexDisableBackColor = False
        Me.STSStatus.valrevexDisableText = False
        Me.STSStatus.valrevexDpName = "STSStatus"
        Me.STSStatus.valrevexGrpIndex = 1
        '
        'SectionStatus
        '
        Me.SectionStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SectionStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SectionStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SectionStatus.ForeColor = System.Drawing.Color.Black
        Me.SectionStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SectionStatus.Location = New System.Drawing.Point(110, 45)
        Me.SectionStatus.Name = "SectionStatus"
        Me.SectionStatus.Size = New System.Drawing.Size(66, 18)
        Me.SectionStatus.TabIndex = 354
        Me.SectionStatus.Text = "-"
        Me.SectionStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SectionStatus.valrevexDisableBackColor = False
        Me.SectionStatus.valrevexDisableText = False
        Me.SectionStatus.valrevexDpName = "SectionStatus"
        Me.SectionStatus.valrevexGrpIndex = 1
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(368, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(64, 14)
        Me.Label5.TabIndex = 353
        Me.Label5.Text = "FAR END"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 14)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(72, 14)
        Me.Label4.TabIndex = 352
        Me.Label4.Text = "NEAR END"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(401, 45)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 18)
        Me.Label1.TabIndex = 351
        Me.Label1.Text = "-"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Gainsboro
        Me.Label2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(336, 45)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 18)
        Me.Label2.TabIndex = 350
        Me.Label2.Text = "-"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B3Count
        '
        Me.B3Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Count.ForeColor = System.Drawing.Color.Black
        Me.B3Count.FormatToType = valrevexLabel.FormatType.None
        Me.B3Count.Location = New System.Drawing.Point(240, 62)
        Me.B3Count.Name = "B3Count"
        Me.B3Count.Size = New System.Drawing.Size(48, 18)
        Me.B3Count.TabIndex = 349
        Me.B3Count.Text = "-"
        Me.B3Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Count.valrevexDisableBackColor = True
        Me.B3Count.valrevexDisableText = False
        Me.B3Count.valrevexDpName = "B3Count"
        Me.B3Count.valrevexGrpIndex = 1
        '
        'B3Ber
        '
        Me.B3Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B3Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B3Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3Ber.ForeColor = System.Drawing.Color.Black
        Me.B3Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B3Ber.Location = New System.Drawing.Point(175, 62)
        Me.B3Ber.Name = "B3Ber"
        Me.B3Ber.Size = New System.Drawing.Size(66, 18)
        Me.B3Ber.TabIndex = 348
        Me.B3Ber.Text = "-"
        Me.B3Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B3Ber.valrevexDisableBackColor = True
        Me.B3Ber.valrevexDisableText = False
        Me.B3Ber.valrevexDpName = "B3Ber"
        Me.B3Ber.valrevexGrpIndex = 1
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(8, 96)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(168, 21)
        Me.ValrevexHeader3.TabIndex = 346
        Me.ValrevexHeader3.Text = "STS-1 Path BER Threshold"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "B3BerThreshold"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(176, 96)
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(66, 21)
        Me.ValrevexComboBox1.TabIndex = 345
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(352, 96)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(87, 22)
        Me.ValrevexCheckBox1.TabIndex = 324
        Me.ValrevexCheckBox1.Text = "Clear Counters"
        Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox1.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox1.valrevexDisableBackColor = True
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "ClrCvCount"
        Me.ValrevexCheckBox1.valrevexGrpIndex = 1
        '
        'B1CountFe
        '
        Me.B1CountFe.BackColor = System.Drawing.Color.Gainsboro
        Me.B1CountFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1CountFe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1CountFe.ForeColor = System.Drawing.Color.Black
        Me.B1CountFe.FormatToType = valrevexLabel.FormatType.None
        Me.B1CountFe.Location = New System.Drawing.Point(401, 62)
        Me.B1CountFe.Name = "B1CountFe"
        Me.B1CountFe.Size = New System.Drawing.Size(48, 18)
        Me.B1CountFe.TabIndex = 295
        Me.B1CountFe.Text = "-"
        Me.B1CountFe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1CountFe.valrevexDisableBackColor = True
        Me.B1CountFe.valrevexDisableText = False
        Me.B1CountFe.valrevexDpName = "B1CountFe"
        Me.B1CountFe.valrevexGrpIndex = 1
        '
        'B1BerFe
        '
        Me.B1BerFe.BackColor = System.Drawing.Color.Gainsboro
        Me.B1BerFe.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1BerFe.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1BerFe.ForeColor = System.Drawing.Color.Black
        Me.B1BerFe.FormatToType = valrevexLabel.FormatType.None
        Me.B1BerFe.Location = New System.Drawing.Point(336, 62)
        Me.B1BerFe.Name = "B1BerFe"
        Me.B1BerFe.Size = New System.Drawing.Size(66, 18)
        Me.B1BerFe.TabIndex = 294
        Me.B1BerFe.Text = "-"
        Me.B1BerFe.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1BerFe.valrevexDisableBackColor = True
        Me.B1BerFe.valrevexDisableText = False
        Me.B1BerFe.valrevexDpName = "B1BerFe"
        Me.B1BerFe.valrevexGrpIndex = 1
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(401, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 14)
        Me.Label11.TabIndex = 307
        Me.Label11.Text = "CV"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(336, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(66, 14)
        Me.Label12.TabIndex = 306
        Me.Label12.Text = "BER"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(239, 31)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 14)
        Me.Label13.TabIndex = 305
        Me.Label13.Text = "CV"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label14
        '
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(177, 31)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(64, 14)
        Me.Label14.TabIndex = 296
        Me.Label14.Text = "BER"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'B1Count
        '
        Me.B1Count.BackColor = System.Drawing.Color.Gainsboro
        Me.B1Count.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1Count.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1Count.ForeColor = System.Drawing.Color.Black
        Me.B1Count.FormatToType = valrevexLabel.FormatType.None
        Me.B1Count.Location = New System.Drawing.Point(240, 45)
        Me.B1Count.Name = "B1Count"
        Me.B1Count.Size = New System.Drawing.Size(48, 18)
        Me.B1Count.TabIndex = 288
        Me.B1Count.Text = "-"
        Me.B1Count.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1Count.valrevexDisableBackColor = True
        Me.B1Count.valrevexDisableText = False
        Me.B1Count.valrevexDpName = "B1Count"
        Me.B1Count.valrevexGrpIndex = 1
        '
        'B1Ber
        '
        Me.B1Ber.BackColor = System.Drawing.Color.Gainsboro
        Me.B1Ber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.B1Ber.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B1Ber.ForeColor = System.Drawing.Color.Black
        Me.B1Ber.FormatToType = valrevexLabel.FormatType.None
        Me.B1Ber.Location = New System.Drawing.Point(175, 45)
        Me.B1Ber.Name = "B1Ber"
        Me.B1Ber.Size = New System.Drawing.Size(66, 18)
        Me.B1Ber.TabIndex = 286
        Me.B1Ber.Text = "-"
        Me.B1Ber.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.B1Ber.valrevexDisableBackColor = True
        Me.B1Ber.valrevexDisableText = False
        Me.B1Ber.valrevexDpName = "B1Ber"
        Me.B1Ber.valrevexGrpIndex = 1
        '
        'Label15
        '
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(8, 62)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 18)
        Me.Label15.TabIndex = 284
        Me.Label15.Text = "STS-1 Path"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label17
        '
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(8, 45)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(104, 18)
        Me.Label17.TabIndex = 283
        Me.Label17.Text = "Section"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(113, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 14)
        Me.Label6.TabIndex = 356
        Me.Label6.Text = "STATUS"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.SyncStatusByte)
        Me.grbSonet.Controls.Add(Me.lblSyncStatusByte)
        Me.grbSonet.Controls.Add(Me.ValrevexLabel1)
        Me.grbSonet.Controls.Add(Me.PllVoltage)
        Me.grbSonet.Controls.Add(Me.ReceivedCLKOK)
        Me.grbSonet.Controls.Add(Me.SyncMode)
        Me.grbSonet.Controls.Add(Me.lblSyncMode)
        Me.grbSonet.Controls.Add(Me.SyncType)
        Me.grbSonet.Controls.Add(Me.lblSyncType)
        Me.grbSonet.Controls.Add(Me.lblReceivedCLKOK)
        Me.grbSonet.Controls.Add(Me.lblPllVoltage)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(252, 7)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(245, 140)
        Me.grbSonet.TabIndex = 1
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = " Synchronization"
        '
        'SyncStatusByte
        '
        Me.SyncStatusByte.BackColor = System.Drawing.SystemColors.Window
        Me.SyncStatusByte.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncStatusByte.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncStatusByte.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncStatusByte.ForeColor = System.Drawing.Color.Black
        Me.SyncStatusByte.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncStatusByte.ItemHeight = 13
        Me.SyncStatusByte.Location = New System.Drawing.Point(136, 41)
        Me.SyncStatusByte.Name = "SyncStatusByte"
        Me.SyncStatusByte.Size = New System.Drawing.Size(104, 21)
        Me.SyncStatusByte.TabIndex = 54
        Me.SyncStatusByte.valrevexDisableText = False
        Me.SyncStatusByte.valrevexDpAdditionalValue = Nothing
        Me.SyncStatusByte.valrevexDpMax = 0
        Me.SyncStatusByte.valrevexDpMin = 0
        Me.SyncStatusByte.valrevexDpName = "SyncStatusByte"
        Me.SyncStatusByte.valrevexGrpIndex = 1
        '
        'lblSyncStatusByte
        '
        Me.lblSyncStatusByte.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncStatusByte.Location = New System.Drawing.Point(7, 41)
        Me.lblSyncStatusByte.Name = "lblSyncStatusByte"
        Me.lblSyncStatusByte.Size = New System.Drawing.Size(153, 21)
        Me.lblSyncStatusByte.TabIndex = 53
        Me.lblSyncStatusByte.Text = "Sync Status Byte"
        Me.lblSyncStatusByte.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncStatusByte.valrevexDpName = "SyncStatusByte"
        Me.lblSyncStatusByte.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(189, 110)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(51, 21)
        Me.ValrevexLabel1.TabIndex = 50
        Me.ValrevexLabel1.Text = "-"
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "RcvPll"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'PllVoltage
        '
        Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllVoltage.ForeColor = System.Drawing.Color.Black
        Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PllVoltage.Location = New System.Drawing.Point(136, 110)
        Me.PllVoltage.Name = "PllVoltage"
        Me.PllVoltage.Size = New System.Drawing.Size(51, 21)
        Me.PllVoltage.TabIndex = 46
        Me.PllVoltage.Text = "-"
        Me.PllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PllVoltage.valrevexDisableBackColor = False
        Me.PllVoltage.valrevexDisableText = False
        Me.PllVoltage.valrevexDpName = "XmtPll"
        Me.PllVoltage.valrevexGrpIndex = 1
        '
        'ReceivedCLKOK
        '
        Me.ReceivedCLKOK.BackColor = System.Drawing.SystemColors.Control
        Me.ReceivedCLKOK.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ReceivedCLKOK.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceivedCLKOK.ForeColor = System.Drawing.Color.Black
        Me.ReceivedCLKOK.FormatToType = valrevexLabel.FormatType.None
        Me.ReceivedCLKOK.Location = New System.Drawing.Point(136, 87)
        Me.ReceivedCLKOK.Name = "ReceivedCLKOK"
        Me.ReceivedCLKOK.Size = New System.Drawing.Size(104, 21)
        Me.ReceivedCLKOK.TabIndex = 45
        Me.ReceivedCLKOK.Text = "-"
        Me.ReceivedCLKOK.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ReceivedCLKOK.valrevexDisableBackColor = False
        Me.ReceivedCLKOK.valrevexDisableText = False
        Me.ReceivedCLKOK.valrevexDpName = "ReceivedCLKOK"
        Me.ReceivedCLKOK.valrevexGrpIndex = 1
        '
        'SyncMode
        '
        Me.SyncMode.BackColor = System.Drawing.SystemColors.Control
        Me.SyncMode.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncMode.ForeColor = System.Drawing.Color.Black
        Me.SyncMode.FormatToType = valrevexLabel.FormatType.None
        Me.SyncMode.Location = New System.Drawing.Point(136, 64)
        Me.SyncMode.Name = "SyncMode"
        Me.SyncMode.Size = New System.Drawing.Size(104, 21)
        Me.SyncMode.TabIndex = 44
        Me.SyncMode.Text = "-"
        Me.SyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncMode.valrevexDisableBackColor = False
        Me.SyncMode.valrevexDisableText = False
        Me.SyncMode.valrevexDpName = "SyncMode"
        Me.SyncMode.valrevexGrpIndex = 1
        '
        'lblSyncMode
        '
        Me.lblSyncMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncMode.Location = New System.Drawing.Point(7, 63)
        Me.lblSyncMode.Name = "lblSyncMode"
        Me.lblSyncMode.Size = New System.Drawing.Size(161, 21)
        Me.lblSyncMode.TabIndex = 43
        Me.lblSyncMode.Text = "Timing Source"
        Me.lblSyncMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncMode.valrevexDpName = "SyncMode"
        Me.lblSyncMode.valrevexGrpIndex = 1
        '
        'SyncType
        '
        Me.SyncType.BackColor = System.Drawing.SystemColors.Window
        Me.SyncType.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.SyncType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SyncType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncType.ForeColor = System.Drawing.Color.Black
        Me.SyncType.FormatToType = valrevexComboBox.FormatType.None
        Me.SyncType.ItemHeight = 13
        Me.SyncType.Location = New System.Drawing.Point(136, 19)
        Me.SyncType.Name = "SyncType"
        Me.SyncType.Size = New System.Drawing.Size(104, 21)
        Me.SyncType.TabIndex = 34
        Me.SyncType.valrevexDisableText = False
        Me.SyncType.valrevexDpAdditionalValue = Nothing
        Me.SyncType.valrevexDpMax = 0
        Me.SyncType.valrevexDpMin = 0
        Me.SyncType.valrevexDpName = "SyncType"
        Me.SyncType.valrevexGrpIndex = 1
        '
        'lblSyncType
        '
        Me.lblSyncType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSyncType.Location = New System.Drawing.Point(7, 19)
        Me.lblSyncType.Name = "lblSyncType"
        Me.lblSyncType.Size = New System.Drawing.Size(153, 21)
        Me.lblSyncType.TabIndex = 33
        Me.lblSyncType.Text = "Node Type"
        Me.lblSyncType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSyncType.valrevexDpName = "SyncType"
        Me.lblSyncType.valrevexGrpIndex = 1
        '
        'lblReceivedCLKOK
        '
        Me.lblReceivedCLKOK.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblReceivedCLKOK.Location = New System.Drawing.Point(7, 87)
        Me.lblReceivedCLKOK.Name = "lblReceivedCLKOK"
        Me.lblReceivedCLKOK.Size = New System.Drawing.Size(161, 21)
        Me.lblReceivedCLKOK.TabIndex = 52
        Me.lblReceivedCLKOK.Text = "Received CLKOK"
        Me.lblReceivedCLKOK.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblReceivedCLKOK.valrevexDpName = "ReceivedCLKOK"
        Me.lblReceivedCLKOK.valrevexGrpIndex = 1
        '
        'lblPllVoltage
        '
        Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVoltage.Location = New System.Drawing.Point(7, 110)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(169, 21)
        Me.lblPllVoltage.TabIndex = 47
        Me.lblPllVoltage.Text = "Xmt/ Rcv PLL Voltage"
        Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVoltage.valrevexDpName = "XmtPll"
        Me.lblPllVoltage.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ForceAis)
        Me.GroupBox1.Controls.Add(Me.LoopbackLeft)
        Me.GroupBox1.Controls.Add(Me.lblForceAis)
        Me.GroupBox1.Controls.Add(Me.LoopbackRight)
        Me.GroupBox1.Controls.Add(Me.ValrevexHeader1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 170)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(234, 72)
        Me.GroupBox1.TabIndex = 47
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Test"
        '
        'ForceAis
        '
        Me.ForceAis.BackColor = System.Drawing.SystemColors.Window
        Me.ForceAis.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ForceAis.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceAis.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceAis.ForeColor = System.Drawing.Color.Black
        Me.ForceAis.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceAis.ItemHeight = 13
        Me.ForceAis.Location = New System.Drawing.Point(128, 43)
        Me.ForceAis.Name = "ForceAis"
        Me.ForceAis.Size = New System.Drawing.Size(100, 21)
        Me.ForceAis.TabIndex = 44
        Me.ForceAis.valrevexDisableText = False
        Me.ForceAis.valrevexDpAdditionalValue = Nothing
        Me.ForceAis.valrevexDpMax = 0
        Me.ForceAis.valrevexDpMin = 0
        Me.ForceAis.valrevexDpName = "ForceAis"
        Me.ForceAis.valrevexGrpIndex = 1
        '
        'LoopbackLeft
        '
        Me.LoopbackLeft.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackLeft.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackLeft.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackLeft.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackLeft.ForeColor = System.Drawing.Color.Black
        Me.LoopbackLeft.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackLeft.ItemHeight = 13
        Me.LoopbackLeft.Location = New System.Drawing.Point(128, 20)
        Me.LoopbackLeft.Name = "LoopbackLeft"
        Me.LoopbackLeft.Size = New System.Drawing.Size(100, 21)
        Me.LoopbackLeft.TabIndex = 40
        Me.LoopbackLeft.valrevexDisableText = False
        Me.LoopbackLeft.valrevexDpAdditionalValue = Nothing
        Me.LoopbackLeft.valrevexDpMax = 0
        Me.LoopbackLeft.valrevexDpMin = 0
        Me.LoopbackLeft.valrevexDpName = "LoopbackLeft"
        Me.LoopbackLeft.valrevexGrpIndex = 1
        '
        'lblForceAis
        '
        Me.lblForceAis.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForceAis.Location = New System.Drawing.Point(8, 43)
        Me.lblForceAis.Name = "lblForceAis"
        Me.lblForceAis.Size = New System.Drawing.Size(144, 21)
        Me.lblForceAis.TabIndex = 43
        Me.lblForceAis.Text = "Force Line AIS (Rcv)"
        Me.lblForceAis.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForceAis.valrevexDpName = "ForceAis"
        Me.lblForceAis.valrevexGrpIndex = 1
        '
        'LoopbackRight
        '
        Me.LoopbackRight.BackColor = System.Drawing.SystemColors.Window
        Me.LoopbackRight.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.LoopbackRight.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoopbackRight.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoopbackRight.ForeColor = System.Drawing.Color.Black
        Me.LoopbackRight.FormatToType = valrevexComboBox.FormatType.None
        Me.LoopbackRight.ItemHeight = 13
        Me.LoopbackRight.Location = New System.Drawing.Point(128, 20)
        Me.LoopbackRight.Name = "LoopbackRight"
        Me.LoopbackRight.Size = New System.Drawing.Size(100, 21)
        Me.LoopbackRight.TabIndex = 49
        Me.LoopbackRight.valrevexDisableText = False
        Me.LoopbackRight.valrevexDpAdditionalValue = Nothing
        Me.LoopbackRight.valrevexDpMax = 0
        Me.LoopbackRight.valrevexDpMin = 0
        Me.LoopbackRight.valrevexDpName = "LoopbackRight"
        Me.LoopbackRight.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 20)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader1.TabIndex = 48
        Me.ValrevexHeader1.Text = "Loopback"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "LoopbackRight"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.FotId)
        Me.grbOptics.Controls.Add(Me.lblFotId)
        Me.grbOptics.Controls.Add(Me.OpticLevelFail)
        Me.grbOptics.Controls.Add(Me.lblLaserCurrent)
        Me.grbOptics.Controls.Add(Me.LaserCurrent)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelFail)
        Me.grbOptics.Controls.Add(Me.OpticLevelAlm)
        Me.grbOptics.Controls.Add(Me.lblOpticLevelAlm)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(6, 7)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(234, 140)
        Me.grbOptics.TabIndex = 0
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = " Fibre-Optic Transceiver"
        '
        'FotId
        '
        Me.FotId.BackColor = System.Drawing.SystemColors.Control
        Me.FotId.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FotId.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FotId.ForeColor = System.Drawing.Color.Black
        Me.FotId.FormatToType = valrevexLabel.FormatType.None
        Me.FotId.Location = New System.Drawing.Point(55, 111)
        Me.FotId.Name = "FotId"
        Me.FotId.Size = New System.Drawing.Size(174, 21)
        Me.FotId.TabIndex = 35
        Me.FotId.Text = "-"
        Me.FotId.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FotId.valrevexDisableBackColor = False
        Me.FotId.valrevexDisableText = False
        Me.FotId.valrevexDpName = "FotId"
        Me.FotId.valrevexGrpIndex = 1
        '
        'lblFotId
        '
        Me.lblFotId.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFotId.Location = New System.Drawing.Point(7, 111)
        Me.lblFotId.Name = "lblFotId"
        Me.lblFotId.Size = New System.Drawing.Size(65, 21)
        Me.lblFotId.TabIndex = 34
        Me.lblFotId.Text = "Type"
        Me.lblFotId.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFotId.valrevexDpName = "FotId"
        Me.lblFotId.valrevexGrpIndex = 1
        '
        'OpticLevelFail
        '
        Me.OpticLevelFail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelFail.Location = New System.Drawing.Point(129, 67)
        Me.OpticLevelFail.Name = "OpticLevelFail"
        Me.OpticLevelFail.Size = New System.Drawing.Size(100, 21)
        Me.OpticLevelFail.TabIndex = 33
        Me.OpticLevelFail.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelFail.valrevexDpName = "OpticLevelFail"
        Me.OpticLevelFail.valrevexGrpIndex = 1
        '
        'lblLaserCurrent
        '
        Me.lblLaserCurrent.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLaserCurrent.Location = New System.Drawing.Point(8, 89)
        Me.lblLaserCurrent.Name = "lblLaserCurrent"
        Me.lblLaserCurrent.Size = New System.Drawing.Size(120, 21)
        Me.lblLaserCurrent.TabIndex = 32
        Me.lblLaserCurrent.Text = "Laser Current"
        Me.lblLaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLaserCurrent.valrevexDpName = "LaserCurrent"
        Me.lblLaserCurrent.valrevexGrpIndex = 1
        '
        'LaserCurrent
        '
        Me.LaserCurrent.BackColor = System.Drawing.SystemColors.Control
        Me.LaserCurrent.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LaserCurrent.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LaserCurrent.ForeColor = System.Drawing.Color.Black
        Me.LaserCurrent.FormatToType = valrevexLabel.FormatType.None
        Me.LaserCurrent.Location = New System.Drawing.Point(129, 89)
        Me.LaserCurrent.Name = "LaserCurrent"
        Me.LaserCurrent.Size = New System.Drawing.Size(100, 21)
        Me.LaserCurrent.TabIndex = 29
        Me.LaserCurrent.Text = "-"
        Me.LaserCurrent.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LaserCurrent.valrevexDisableBackColor = False
        Me.LaserCurrent.valrevexDisableText = False
        Me.LaserCurrent.valrevexDpName = "LaserCurrent"
        Me.LaserCurrent.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 23)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(120, 21)
        Me.lblOpticRcvLevel.TabIndex = 28
        Me.lblOpticRcvLevel.Text = "Optic Receive Level"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
        Me.OpticRcvLevel.Location = New System.Drawing.Point(129, 23)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(100, 21)
        Me.OpticRcvLevel.TabIndex = 27
        Me.OpticRcvLevel.Text = "-"
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = True
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "OpticRcvLevel"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblOpticLevelFail
        '
        Me.lblOpticLevelFail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelFail.Location = New System.Drawing.Point(8, 67)
        Me.lblOpticLevelFail.Name = "lblOpticLevelFail"
        Me.lblOpticLevelFail.Size = New System.Drawing.Size(120, 21)
        Me.lblOpticLevelFail.TabIndex = 26
        Me.lblOpticLevelFail.Text = "Optic Level Fail @"
        Me.lblOpticLevelFail.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelFail.valrevexDpName = "OpticLevelFail"
        Me.lblOpticLevelFail.valrevexGrpIndex = 1
        '
        'OpticLevelAlm
        '
        Me.OpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticLevelAlm.Location = New System.Drawing.Point(129, 45)
        Me.OpticLevelAlm.Name = "OpticLevelAlm"
        Me.OpticLevelAlm.Size = New System.Drawing.Size(100, 21)
        Me.OpticLevelAlm.TabIndex = 25
        Me.OpticLevelAlm.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.OpticLevelAlm.valrevexDpName = "OpticLevelAlm"
        Me.OpticLevelAlm.valrevexGrpIndex = 1
        '
        'lblOpticLevelAlm
        '
        Me.lblOpticLevelAlm.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticLevelAlm.Location = New System.Drawing.Point(8, 45)
        Me.lblOpticLevelAlm.Name = "lblOpticLevelAlm"
        Me.lblOpticLevelAlm.Size = New System.Drawing.Size(120, 21)
        Me.lblOpticLevelAlm.TabIndex = 24
        Me.lblOpticLevelAlm.Text = "Optic Level Alarm @"
        Me.lblOpticLevelAlm.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticLevelAlm.valrevexDpName = "OpticLevelAlm"
        Me.lblOpticLevelAlm.valrevexGrpIndex = 1
        '
        'grbSTS
        '
        Me.grbSTS.Controls.Add(Me.ValrevexComboBox3)
        Me.grbSTS.Controls.Add(Me.ValrevexHeader6)
        Me.grbSTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSTS.Location = New System.Drawing.Point(6, 7)
        Me.grbSTS.Name = "grbSTS"
        Me.grbSTS.Size = New System.Drawing.Size(234, 64)
        Me.grbSTS.TabIndex = 46
        Me.grbSTS.TabStop = False
        Me.grbSTS.Text = "STSX-1 Electrical Transceiver"
        '
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox3.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox3.ItemHeight = 13
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(137, 26)
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(95, 21)
        Me.ValrevexComboBox3.TabIndex = 46
        Me.ValrevexComboBox3.valrevexDisableText = False
        Me.ValrevexComboBox3.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox3.valrevexDpMax = 0
        Me.ValrevexComboBox3.valrevexDpMin = 0
        Me.ValrevexComboBox3.valrevexDpName = "Equalizer"
        Me.ValrevexComboBox3.valrevexGrpIndex = 1
        '
        'ValrevexHeader6
        '
        Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader6.Location = New System.Drawing.Point(8, 26)
        Me.ValrevexHeader6.Name = "ValrevexHeader6"
        Me.ValrevexHeader6.Size = New System.Drawing.Size(125, 21)
        Me.ValrevexHeader6.TabIndex = 32
        Me.ValrevexHeader6.Text = "Transmit Equalizer"
        Me.ValrevexHeader6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader6.valrevexDpName = "Equalizer"
        Me.ValrevexHeader6.valrevexGrpIndex = 1
        '
        'grbUnitMonitorSTS
        '
        Me.grbUnitMonitorSTS.Controls.Add(Me.ValrevexLabel3)
        Me.grbUnitMonitorSTS.Controls.Add(Me.ValrevexLabel4)
        Me.grbUnitMonitorSTS.Controls.Add(Me.ValrevexHeader4)
        Me.grbUnitMonitorSTS.Controls.Add(Me.ValrevexHeader7)
        Me.grbUnitMonitorSTS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitMonitorSTS.Location = New System.Drawing.Point(252, 170)
        Me.grbUnitMonitorSTS.Name = "grbUnitMonitorSTS"
        Me.grbUnitMonitorSTS.Size = New System.Drawing.Size(245, 72)
        Me.grbUnitMonitorSTS.TabIndex = 49
        Me.grbUnitMonitorSTS.TabStop = False
        Me.grbUnitMonitorSTS.Text = " Unit Monitor"
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(136, 44)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexLabel3.TabIndex = 31
        Me.ValrevexLabel3.Text = "-"
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "UnitTemperature"
        Me.ValrevexLabel3.valrevexGrpIndex = 1
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel4.Location = New System.Drawing.Point(136, 20)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexLabel4.TabIndex = 32
        Me.ValrevexLabel4.Text = "-"
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "UnitStatus"
        Me.ValrevexLabel4.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(7, 44)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(145, 21)
        Me.ValrevexHeader4.TabIndex = 30
        Me.ValrevexHeader4.Text = "Temperature"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader4.valrevexDpName = "UnitTemperature"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'ValrevexHeader7
        '
        Me.ValrevexHeader7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader7.Location = New System.Drawing.Point(7, 20)
        Me.ValrevexHeader7.Name = "ValrevexHeader7"
        Me.ValrevexHeader7.Size = New System.Drawing.Size(145, 21)
        Me.ValrevexHeader7.TabIndex = 29
        Me.ValrevexHeader7.Text = "Unit Status "
        Me.ValrevexHeader7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader7.valrevexDpName = "UnitStatus"
        Me.ValrevexHeader7.valrevexGrpIndex = 1
        '
        'tabJifPorts
        '
        Me.tabJifPorts.Controls.Add(Me.grpPortX)
        Me.tabJifPorts.Location = New System.Drawing.Point(4, 23)
        Me.tabJifPorts.Name = "tabJifPorts"
        Me.tabJifPorts.Size = New System.Drawing.Size(512, 377)
        Me.tabJifPorts.TabIndex = 5
        Me.tabJifPorts.Text = "JIFports"
        Me.tabJifPorts.ToolTipText = "JIFport assignments for Port-X VTs"
        Me.tabJifPorts.Visible = False
        '
        'grpPortX
        '
        Me.grpPortX.Controls.Add(Me.ValrevexJIFport)
        Me.grpPortX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpPortX.Location = New System.Drawing.Point(1, 34)
        Me.grpPortX.Name = "grpPortX"
        Me.grpPortX.Size = New System.Drawing.Size(508, 298)
        Me.grpPortX.TabIndex = 1
        Me.grpPortX.TabStop = False
        Me.grpPortX.Text = "JIFport Assignments"
        '
        'ValrevexJIFport
        '
        Me.ValrevexJIFport.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexJIFport.Location = New System.Drawing.Point(4, 21)
        Me.ValrevexJIFport.Name = "ValrevexJIFport"
        Me.ValrevexJIFport.Size = New System.Drawing.Size(498, 256)
        Me.ValrevexJIFport.TabIndex = 3
        Me.ValrevexJIFport.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.Protection
        Me.ValrevexJIFport.valrevexDpName = "VtAssign"
        Me.ValrevexJIFport.valrevexGrpIndex = 3
        Me.ValrevexJIFport.valrevexUnitType = valrevexJIFport.UnitType.OC1
        Me.ValrevexJIFport.vciuseInitDp = False
        '
        'TabVT
        '
        Me.TabVT.Controls.Add(Me.GroupBox2)
        Me.TabVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVT.Location = New System.Drawing.Point(4, 23)
        Me.TabVT.Name = "TabVT"
        Me.TabVT.Size = New System.Drawing.Size(512, 377)
        Me.TabVT.TabIndex = 4
        Me.TabVT.Text = "VT Status"
        Me.TabVT.ToolTipText = "VT Information for Port-X"
        Me.TabVT.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.VtType)
        Me.GroupBox2.Controls.Add(Me.VtJifPortSlot)
        Me.GroupBox2.Controls.Add(Me.VtJifPort)
        Me.GroupBox2.Controls.Add(Me.lblVtJifPort)
        Me.GroupBox2.Controls.Add(Me.ColumnChNums)
        Me.GroupBox2.Controls.Add(Me.lblvt)
        Me.GroupBox2.Controls.Add(Me.VtTest)
        Me.GroupBox2.Controls.Add(Me.VtRdi)
        Me.GroupBox2.Controls.Add(Me.VtOnline)
        Me.GroupBox2.Controls.Add(Me.VtStatus)
        Me.GroupBox2.Controls.Add(Me.lblVtType)
        Me.GroupBox2.Controls.Add(Me.lblVtTest)
        Me.GroupBox2.Controls.Add(Me.lblVtRdi)
        Me.GroupBox2.Controls.Add(Me.lblVtOnline)
        Me.GroupBox2.Controls.Add(Me.lblVtStatus)
        Me.GroupBox2.Controls.Add(Me.lblVtJifPortSlot)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.Location = New System.Drawing.Point(14, 5)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(464, 371)
        Me.GroupBox2.TabIndex = 2
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "VT Information for Port-X"
        '
        'VtType
        '
        Me.VtType.BlockMode = False
        Me.VtType.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtType.ColumnHeight = 0
        Me.VtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtType.ItemHeight = 12
        Me.VtType.Location = New System.Drawing.Point(279, 29)
        Me.VtType.Name = "VtType"
        Me.VtType.NumberOfRows = 28
        Me.VtType.ParentInfo = Nothing
        Me.VtType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtType.Size = New System.Drawing.Size(78, 337)
        Me.VtType.TabIndex = 633
        Me.VtType.valrevexAppendRowNum = True
        Me.VtType.valrevexDpName = "VtType"
        Me.VtType.valrevexGrpIndex = 4
        Me.VtType.valrevexPortIndex = 0
        Me.VtType.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPortSlot
        '
        Me.VtJifPortSlot.BlockMode = False
        Me.VtJifPortSlot.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtJifPortSlot.ColumnHeight = 0
        Me.VtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPortSlot.ItemHeight = 12
        Me.VtJifPortSlot.Location = New System.Drawing.Point(397, 29)
        Me.VtJifPortSlot.Name = "VtJifPortSlot"
        Me.VtJifPortSlot.NumberOfRows = 28
        Me.VtJifPortSlot.ParentInfo = Nothing
        Me.VtJifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPortSlot.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPortSlot.TabIndex = 634
        Me.VtJifPortSlot.valrevexAppendRowNum = True
        Me.VtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.VtJifPortSlot.valrevexGrpIndex = 4
        Me.VtJifPortSlot.valrevexPortIndex = 0
        Me.VtJifPortSlot.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPort
        '
        Me.VtJifPort.BlockMode = False
        Me.VtJifPort.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtJifPort.ColumnHeight = 0
        Me.VtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPort.ItemHeight = 12
        Me.VtJifPort.Location = New System.Drawing.Point(356, 29)
        Me.VtJifPort.Name = "VtJifPort"
        Me.VtJifPort.NumberOfRows = 28
        Me.VtJifPort.ParentInfo = Nothing
        Me.VtJifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPort.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPort.TabIndex = 635
        Me.VtJifPort.valrevexAppendRowNum = True
        Me.VtJifPort.valrevexDpName = "VtJifPort"
        Me.VtJifPort.valrevexGrpIndex = 4
        Me.VtJifPort.valrevexPortIndex = 0
        Me.VtJifPort.valrevexRowNumPrefix = "VT#"
        '
        'lblVtJifPort
        '
        Me.lblVtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPort.Location = New System.Drawing.Point(355, 13)
        Me.lblVtJifPort.Name = "lblVtJifPort"
        Me.lblVtJifPort.Size = New System.Drawing.Size(48, 17)
        Me.lblVtJifPort.TabIndex = 641
        Me.lblVtJifPort.Text = "JIFport"
        Me.lblVtJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPort.valrevexDpName = "VtJifPort"
        Me.lblVtJifPort.valrevexGrpIndex = 4
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(22, 29)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 28
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 337)
        Me.ColumnChNums.TabIndex = 644
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(21, 13)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(27, 16)
        Me.lblvt.TabIndex = 643
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTest
        '
        Me.VtTest.BlockMode = False
        Me.VtTest.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtTest.ColumnHeight = 0
        Me.VtTest.EnableCustomColors = True
        Me.VtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTest.ItemHeight = 12
        Me.VtTest.Location = New System.Drawing.Point(230, 29)
        Me.VtTest.Name = "VtTest"
        Me.VtTest.NumberOfRows = 28
        Me.VtTest.ParentInfo = Nothing
        Me.VtTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtTest.Size = New System.Drawing.Size(50, 337)
        Me.VtTest.TabIndex = 632
        Me.VtTest.valrevexAppendRowNum = True
        Me.VtTest.valrevexDpName = "VtTest"
        Me.VtTest.valrevexGrpIndex = 4
        Me.VtTest.valrevexPortIndex = 0
        Me.VtTest.valrevexRowNumPrefix = "VT#"
        '
        'VtRdi
        '
        Me.VtRdi.BlockMode = False
        Me.VtRdi.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtRdi.ColumnHeight = 0
        Me.VtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtRdi.ItemHeight = 12
        Me.VtRdi.Location = New System.Drawing.Point(202, 29)
        Me.VtRdi.Name = "VtRdi"
        Me.VtRdi.NumberOfRows = 28
        Me.VtRdi.ParentInfo = Nothing
        Me.VtRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtRdi.Size = New System.Drawing.Size(29, 337)
        Me.VtRdi.TabIndex = 631
        Me.VtRdi.valrevexAppendRowNum = True
        Me.VtRdi.valrevexDpName = "VtRdi"
        Me.VtRdi.valrevexGrpIndex = 4
        Me.VtRdi.valrevexPortIndex = 0
        Me.VtRdi.valrevexRowNumPrefix = "VT#"
        '
        'VtOnline
        '
        Me.VtOnline.BlockMode = False
        Me.VtOnline.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtOnline.ColumnHeight = 0
        Me.VtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtOnline.ItemHeight = 12
        Me.VtOnline.Location = New System.Drawing.Point(131, 29)
        Me.VtOnline.Name = "VtOnline"
        Me.VtOnline.NumberOfRows = 28
        Me.VtOnline.ParentInfo = Nothing
        Me.VtOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtOnline.Size = New System.Drawing.Size(72, 337)
        Me.VtOnline.TabIndex = 630
        Me.VtOnline.valrevexAppendRowNum = True
        Me.VtOnline.valrevexDpName = "VtOnline"
        Me.VtOnline.valrevexGrpIndex = 4
        Me.VtOnline.valrevexPortIndex = 0
        Me.VtOnline.valrevexRowNumPrefix = "VT#"
        '
        'VtStatus
        '
        Me.VtStatus.BlockMode = False
        Me.VtStatus.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.VtStatus.ColumnHeight = 0
        Me.VtStatus.EnableCustomColors = True
        Me.VtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus.ItemHeight = 12
        Me.VtStatus.Location = New System.Drawing.Point(47, 29)
        Me.VtStatus.Name = "VtStatus"
        Me.VtStatus.NumberOfRows = 28
        Me.VtStatus.ParentInfo = Nothing
        Me.VtStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtStatus.Size = New System.Drawing.Size(86, 337)
        Me.VtStatus.TabIndex = 629
        Me.VtStatus.valrevexAppendRowNum = True
        Me.VtStatus.valrevexDpName = "VtStatus"
        Me.VtStatus.valrevexGrpIndex = 4
        Me.VtStatus.valrevexPortIndex = 0
        Me.VtStatus.valrevexRowNumPrefix = "VT#"
        '
        'lblVtType
        '
        Me.lblVtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtType.Location = New System.Drawing.Point(279, 13)
        Me.lblVtType.Name = "lblVtType"
        Me.lblVtType.Size = New System.Drawing.Size(78, 17)
        Me.lblVtType.TabIndex = 640
        Me.lblVtType.Text = "Unit"
        Me.lblVtType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtType.valrevexDpName = "VtType"
        Me.lblVtType.valrevexGrpIndex = 4
        '
        'lblVtTest
        '
        Me.lblVtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTest.Location = New System.Drawing.Point(230, 13)
        Me.lblVtTest.Name = "lblVtTest"
        Me.lblVtTest.Size = New System.Drawing.Size(50, 17)
        Me.lblVtTest.TabIndex = 639
        Me.lblVtTest.Text = "Test"
        Me.lblVtTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtTest.valrevexDpName = "VtTest"
        Me.lblVtTest.valrevexGrpIndex = 4
        '
        'lblVtRdi
        '
        Me.lblVtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtRdi.Location = New System.Drawing.Point(202, 13)
        Me.lblVtRdi.Name = "lblVtRdi"
        Me.lblVtRdi.Size = New System.Drawing.Size(29, 17)
        Me.lblVtRdi.TabIndex = 638
        Me.lblVtRdi.Text = "RDI"
        Me.lblVtRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtRdi.valrevexDpName = "VtRdi"
        Me.lblVtRdi.valrevexGrpIndex = 4
        '
        'lblVtOnline
        '
        Me.lblVtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtOnline.Location = New System.Drawing.Point(133, 13)
        Me.lblVtOnline.Name = "lblVtOnline"
        Me.lblVtOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblVtOnline.TabIndex = 637
        Me.lblVtOnline.Text = "On-Line"
        Me.lblVtOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtOnline.valrevexDpName = "VtOnline"
        Me.lblVtOnline.valrevexGrpIndex = 4
        '
        'lblVtStatus
        '
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatus.Location = New System.Drawing.Point(45, 13)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(86, 17)
        Me.lblVtStatus.TabIndex = 636
        Me.lblVtStatus.Text = "Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtStatus.valrevexDpName = "VtStatus"
        Me.lblVtStatus.valrevexGrpIndex = 4
        '
        'lblVtJifPortSlot
        '
        Me.lblVtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPortSlot.Location = New System.Drawing.Point(397, 13)
        Me.lblVtJifPortSlot.Name = "lblVtJifPortSlot"
        Me.lblVtJifPortSlot.Size = New System.Drawing.Size(42, 17)
        Me.lblVtJifPortSlot.TabIndex = 642
        Me.lblVtJifPortSlot.Text = "Slot"
        Me.lblVtJifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.lblVtJifPortSlot.valrevexGrpIndex = 4
        '
        'TabHistory
        '
        Me.TabHistory.Controls.Add(Me.grpB2Hist)
        Me.TabHistory.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabHistory.Location = New System.Drawing.Point(4, 23)
        Me.TabHistory.Name = "TabHistory"
        Me.TabHistory.Size = New System.Drawing.Size(512, 377)
        Me.TabHistory.TabIndex = 2
        Me.TabHistory.Text = "History"
        Me.TabHistory.ToolTipText = "B2 Code Violation History"
        Me.TabHistory.Visible = False
        '
        'grpB2Hist
        '
        Me.grpB2Hist.Controls.Add(Me.ValrevexLabel2)
        Me.grpB2Hist.Controls.Add(Me.ValrevexHeader2)
        Me.grpB2Hist.Controls.Add(Me.ErrorHist)
        Me.grpB2Hist.Controls.Add(Me.ValrevexCheckBox2)
        Me.grpB2Hist.Controls.Add(Me.B3CellPeriod)
        Me.grpB2Hist.Controls.Add(Me.lblB1CellPeriod)
        Me.grpB2Hist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpB2Hist.Location = New System.Drawing.Point(27, 21)
        Me.grpB2Hist.Name = "grpB2Hist"
        Me.grpB2Hist.Size = New System.Drawing.Size(447, 326)
        Me.grpB2Hist.TabIndex = 0
        Me.grpB2Hist.TabStop = False
        Me.grpB2Hist.Text = " STS-1 Path Layer Code Violation History"
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(143, 264)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(193, 21)
        Me.ValrevexLabel2.TabIndex = 330
        Me.ValrevexLabel2.Text = "-"
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = True
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "TimeLeft"
        Me.ValrevexLabel2.valrevexGrpIndex = 2
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(23, 264)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(136, 21)
        Me.ValrevexHeader2.TabIndex = 331
        Me.ValrevexHeader2.Text = "Next Table Update:"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader2.valrevexDpName = "TimeLeft"
        Me.ValrevexHeader2.valrevexGrpIndex = 2
        '
        'ErrorHist
        '
        Me.ErrorHist.CellWidth = 50
        Me.ErrorHist.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ErrorHist.GridSize = New System.Drawing.Point(8, 16)
        Me.ErrorHist.ItemHeight = 14
        Me.ErrorHist.Location = New System.Drawing.Point(23, 32)
        Me.ErrorHist.Name = "ErrorHist"
        Me.ErrorHist.SelectedColor = System.Drawing.Color.LightYellow
        Me.ErrorHist.Size = New System.Drawing.Size(401, 225)
        Me.ErrorHist.TabIndex = 329
        Me.ErrorHist.valrevexDpCellComplete = "CellComplete"
        Me.ErrorHist.valrevexDpCellHist = "CellHistory"
        Me.ErrorHist.valrevexDpCellPeriod = "CellPeriod"
        Me.ErrorHist.valrevexDpCellStart = "CellStart"
        Me.ErrorHist.valrevexGrpIndex = 2
        '
        'ValrevexCheckBox2
        '
        Me.ValrevexCheckBox2.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox2.Location = New System.Drawing.Point(338, 293)
        Me.ValrevexCheckBox2.Name = "ValrevexCheckBox2"
        Me.ValrevexCheckBox2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox2.Size = New System.Drawing.Size(82, 22)
        Me.ValrevexCheckBox2.TabIndex = 325
        Me.ValrevexCheckBox2.Text = "Clear History"
        Me.ValrevexCheckBox2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox2.UseVisualStyleBackColor = False
        Me.ValrevexCheckBox2.valrevexDisableBackColor = True
        Me.ValrevexCheckBox2.valrevexDisableText = False
        Me.ValrevexCheckBox2.valrevexDpName = "ClrB3History"
        Me.ValrevexCheckBox2.valrevexGrpIndex = 2
        '
        'B3CellPeriod
        '
        Me.B3CellPeriod.BackColor = System.Drawing.SystemColors.Window
        Me.B3CellPeriod.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.B3CellPeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.B3CellPeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.B3CellPeriod.ForeColor = System.Drawing.Color.Black
        Me.B3CellPeriod.FormatToType = valrevexComboBox.FormatType.None
        Me.B3CellPeriod.ItemHeight = 13
        Me.B3CellPeriod.Location = New System.Drawing.Point(87, 294)
        Me.B3CellPeriod.MaxDropDownItems = 15
        Me.B3CellPeriod.Name = "B3CellPeriod"
        Me.B3CellPeriod.Size = New System.Drawing.Size(90, 21)
        Me.B3CellPeriod.TabIndex = 210
        Me.B3CellPeriod.valrevexDisableText = False
        Me.B3CellPeriod.valrevexDpAdditionalValue = Nothing
        Me.B3CellPeriod.valrevexDpMax = 0
        Me.B3CellPeriod.valrevexDpMin = 0
        Me.B3CellPeriod.valrevexDpName = "CellPeriodEnum"
        Me.B3CellPeriod.valrevexGrpIndex = 2
        '
        'lblB1CellPeriod
        '
        Me.lblB1CellPeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblB1CellPeriod.Location = New System.Drawing.Point(24, 295)
        Me.lblB1CellPeriod.Name = "lblB1CellPeriod"
        Me.lblB1CellPeriod.Size = New System.Drawing.Size(62, 20)
        Me.lblB1CellPeriod.TabIndex = 211
        Me.lblB1CellPeriod.Text = "Cell Period"
        Me.lblB1CellPeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblB1CellPeriod.valrevexDpName = "CellPeriodEnum"
        Me.lblB1CellPeriod.valrevexGrpIndex = 2
        '
        'OC1
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "OC1"
        Me.Size = New System.Drawing.Size(522, 477)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabUnit.ResumeLayout(False)
        Me.grbUnitMonitorOptics.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.grbSTS.ResumeLayout(False)
        Me.grbUnitMonitorSTS.ResumeLayout(False)
        Me.tabJifPorts.ResumeLayout(False)
        Me.grpPortX.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.TabHistory.ResumeLayout(False)
        Me.grpB2Hist.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents ValrevexCheckBox1 As valrevexCheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents SyncMode As valrevexLabel
    Friend WithEvents lblSyncMode As valrevexHeader
    Friend WithEvents SyncType As valrevexComboBox
    Friend WithEvents lblSyncType As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents FotId As valrevexLabel
    Friend WithEvents lblFotId As valrevexHeader
    Friend WithEvents OpticLevelFail As valrevexSpinBoxText
    Friend WithEvents lblLaserCurrent As valrevexHeader
    Friend WithEvents lblFotTemperature As valrevexHeader
    Friend WithEvents FotTemperature As valrevexLabel
    Friend WithEvents LaserCurrent As valrevexLabel
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents lblOpticLevelFail As valrevexHeader
    Friend WithEvents OpticLevelAlm As valrevexSpinBoxText
    Friend WithEvents lblOpticLevelAlm As valrevexHeader
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tabJifPorts As System.Windows.Forms.TabPage
    Friend WithEvents grpPortX As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexJIFport As valrevexJIFport
    Friend WithEvents TabHistory As System.Windows.Forms.TabPage
    Friend WithEvents grpB2Hist As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexCheckBox2 As valrevexCheckBox
    Friend WithEvents lblB1CellPeriod As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents B3CellPeriod As valrevexComboBox
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents ForceAis As valrevexComboBox
    Friend WithEvents lblForceAis As valrevexHeader
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader6 As valrevexHeader
    Friend WithEvents ValrevexComboBox3 As valrevexComboBox
    Friend WithEvents grbSTS As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ValrevexHeader7 As valrevexHeader
    Friend WithEvents LoopbackRight As valrevexComboBox
    Friend WithEvents LoopbackLeft As valrevexComboBox
    Friend WithEvents grbUnitMonitorOptics As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnitMonitorSTS As System.Windows.Forms.GroupBox
    Friend WithEvents ReceivedCLKOK As valrevexLabel
    Friend WithEvents lblReceivedCLKOK As valrevexHeader
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents STSStatus As valrevexLabel
    Friend WithEvents SectionStatus As valrevexLabel
    Friend WithEvents B3Count As valrevexLabel
    Friend WithEvents B3Ber As valrevexLabel
    Friend WithEvents B1CountFe As valrevexLabel
    Friend WithEvents B1BerFe As valrevexLabel
    Friend WithEvents B1Count As valrevexLabel
    Friend WithEvents B1Ber As valrevexLabel
    Friend WithEvents ColumnChNums As EnumColumn
    Friend WithEvents lblvt As System.Windows.Forms.Label
    Friend WithEvents VtJifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtJifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblVtType As valrevexHeader
    Friend WithEvents lblVtTest As valrevexHeader
    Friend WithEvents lblVtRdi As valrevexHeader
    Friend WithEvents lblVtOnline As valrevexHeader
    Friend WithEvents lblVtStatus As valrevexHeader
    Friend WithEvents lblVtJifPortSlot As valrevexHeader
    Friend WithEvents lblVtJifPort As valrevexHeader
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents ValrevexHeader2 As valrevexHeader
    Friend WithEvents SyncStatusByte As valrevexComboBox
    Friend WithEvents lblSyncStatusByte As valrevexHeader
    Friend WithEvents ErrorHist As Global.VALREVEX.valrevexErrorHist

End Class
