<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class LS
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents MaxRate As valrevexLabel
    Friend WithEvents lblMaxRate As valrevexHeader
    Friend WithEvents RcvStatus1 As valrevexLabel
    Friend WithEvents RcvStatus2 As valrevexLabel
    Friend WithEvents RcvStatus3 As valrevexLabel
    Friend WithEvents RcvStatus4 As valrevexLabel
    Friend WithEvents XmtStatus1 As valrevexLabel
    Friend WithEvents XmtStatus2 As valrevexLabel
    Friend WithEvents XmtStatus3 As valrevexLabel
    Friend WithEvents XmtStatus4 As valrevexLabel
    Friend WithEvents grbDataPorts As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Ports As valrevexComboBox
    Friend WithEvents lblPorts As valrevexHeader
    Friend WithEvents PortMode4 As valrevexComboBox
    Friend WithEvents PortMode3 As valrevexComboBox
    Friend WithEvents PortMode2 As valrevexComboBox
    Friend WithEvents PortMode1 As valrevexComboBox
    Friend WithEvents lblPortMode As valrevexHeader
    Friend WithEvents CtrlMode4 As valrevexComboBox
    Friend WithEvents CtrlMode3 As valrevexComboBox
    Friend WithEvents CtrlMode2 As valrevexComboBox
    Friend WithEvents CtrlMode1 As valrevexComboBox
    Friend WithEvents lblCtrlMode As valrevexHeader
    Friend WithEvents lblPort4 As System.Windows.Forms.Label
    Friend WithEvents lblPort3 As System.Windows.Forms.Label
    Friend WithEvents lblPort2 As System.Windows.Forms.Label
    Friend WithEvents lblPort1 As System.Windows.Forms.Label
    Friend WithEvents lblLine4 As System.Windows.Forms.Label
    Friend WithEvents RcvCtrlStatus4 As valrevexLabel
    Friend WithEvents XmtCtrlStatus4 As valrevexLabel
    Friend WithEvents lblLine3 As System.Windows.Forms.Label
    Friend WithEvents RcvCtrlStatus3 As valrevexLabel
    Friend WithEvents XmtCtrlStatus3 As valrevexLabel
    Friend WithEvents lblLine2 As System.Windows.Forms.Label
    Friend WithEvents RcvCtrlStatus2 As valrevexLabel
    Friend WithEvents XmtCtrlStatus2 As valrevexLabel
    Friend WithEvents lblLine1 As System.Windows.Forms.Label
    Friend WithEvents RcvCtrlStatus1 As valrevexLabel
    Friend WithEvents XmtCtrlStatus1 As valrevexLabel
    Friend WithEvents lblXmtCtrlStatus As valrevexHeader
    Friend WithEvents lblRcvCtrlStatus As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbPortSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbPrbsTest As System.Windows.Forms.GroupBox
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents lblGenStatusEnabled As valrevexHeader
    Friend WithEvents PrbsReset As valrevexCheckBox
    Friend WithEvents PrbsCount As valrevexLabel
    Friend WithEvents lblPrbsCount As valrevexHeader
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.ShelfClock = New valrevexLabel()
        Me.lblShelfClock = New valrevexHeader()
        Me.MaxRate = New valrevexLabel()
        Me.lblMaxRate = New valrevexHeader()
        Me.grbDataPorts = New System.Windows.Forms.GroupBox()
        Me.PortMode4 = New valrevexComboBox()
        Me.RcvStatus4 = New valrevexLabel()
        Me.XmtStatus4 = New valrevexLabel()
        Me.PortMode3 = New valrevexComboBox()
        Me.RcvStatus3 = New valrevexLabel()
        Me.XmtStatus3 = New valrevexLabel()
        Me.PortMode2 = New valrevexComboBox()
        Me.RcvStatus2 = New valrevexLabel()
        Me.XmtStatus2 = New valrevexLabel()
        Me.PortMode1 = New valrevexComboBox()
        Me.RcvStatus1 = New valrevexLabel()
        Me.XmtStatus1 = New valrevexLabel()
        Me.lblXmtStatus = New valrevexHeader()
        Me.lblPortMode = New valrevexHeader()
        Me.lblPort4 = New System.Windows.Forms.Label()
        Me.lblPort3 = New System.Windows.Forms.Label()
        Me.lblPort2 = New System.Windows.Forms.Label()
        Me.lblPort1 = New System.Windows.Forms.Label()
        Me.lblRcvStatus = New valrevexHeader()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.Ports = New valrevexComboBox()
        Me.lblPorts = New valrevexHeader()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.lblLine4 = New System.Windows.Forms.Label()
        Me.CtrlMode4 = New valrevexComboBox()
        Me.RcvCtrlStatus4 = New valrevexLabel()
        Me.XmtCtrlStatus4 = New valrevexLabel()
        Me.lblLine3 = New System.Windows.Forms.Label()
        Me.CtrlMode3 = New valrevexComboBox()
        Me.RcvCtrlStatus3 = New valrevexLabel()
        Me.XmtCtrlStatus3 = New valrevexLabel()
        Me.lblLine2 = New System.Windows.Forms.Label()
        Me.CtrlMode2 = New valrevexComboBox()
        Me.RcvCtrlStatus2 = New valrevexLabel()
        Me.XmtCtrlStatus2 = New valrevexLabel()
        Me.CtrlMode1 = New valrevexComboBox()
        Me.RcvCtrlStatus1 = New valrevexLabel()
        Me.XmtCtrlStatus1 = New valrevexLabel()
        Me.lblCtrlMode = New valrevexHeader()
        Me.lblXmtCtrlStatus = New valrevexHeader()
        Me.lblRcvCtrlStatus = New valrevexHeader()
        Me.lblLine1 = New System.Windows.Forms.Label()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.grbPortSetup = New System.Windows.Forms.GroupBox()
        Me.grbPrbsTest = New System.Windows.Forms.GroupBox()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.lblGenStatusEnabled = New valrevexHeader()
        Me.PrbsReset = New valrevexCheckBox()
        Me.PrbsCount = New valrevexLabel()
        Me.lblPrbsCount = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbDataPorts.SuspendLayout()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbPortSetup.SuspendLayout()
        Me.grbPrbsTest.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(16, 448)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(512, 64)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(544, 24)
        Me.lblUnitName.Text = "LS DATA (86448-01)"
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(280, 314)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(248, 78)
        Me.grbUnitMonitor.TabIndex = 28
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 42)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(120, 21)
        Me.UnitTemperature.TabIndex = 5
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 42)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(118, 21)
        Me.lblUnitTemperature.TabIndex = 4
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'ShelfClock
        '
        Me.ShelfClock.BackColor = System.Drawing.SystemColors.Control
        Me.ShelfClock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ShelfClock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ShelfClock.ForeColor = System.Drawing.Color.Black
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.None
        Me.ShelfClock.Location = New System.Drawing.Point(120, 18)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(120, 21)
        Me.ShelfClock.TabIndex = 1
        Me.ShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ShelfClock.valrevexDisableBackColor = False
        Me.ShelfClock.valrevexDisableText = False
        Me.ShelfClock.valrevexDpName = "UnitStatus"
        Me.ShelfClock.valrevexGrpIndex = 1
        '
        'lblShelfClock
        '
        Me.lblShelfClock.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblShelfClock.Location = New System.Drawing.Point(7, 17)
        Me.lblShelfClock.Name = "lblShelfClock"
        Me.lblShelfClock.Size = New System.Drawing.Size(120, 21)
        Me.lblShelfClock.TabIndex = 0
        Me.lblShelfClock.Text = "Unit Status"
        Me.lblShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClock.valrevexDpName = "UnitStatus"
        Me.lblShelfClock.valrevexGrpIndex = 1
        '
        'MaxRate
        '
        Me.MaxRate.BackColor = System.Drawing.SystemColors.Control
        Me.MaxRate.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.MaxRate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MaxRate.ForeColor = System.Drawing.Color.Black
        Me.MaxRate.FormatToType = valrevexLabel.FormatType.None
        Me.MaxRate.Location = New System.Drawing.Point(136, 38)
        Me.MaxRate.Name = "MaxRate"
        Me.MaxRate.Size = New System.Drawing.Size(96, 21)
        Me.MaxRate.TabIndex = 12
        Me.MaxRate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.MaxRate.valrevexDisableBackColor = False
        Me.MaxRate.valrevexDisableText = False
        Me.MaxRate.valrevexDpName = "MaxRate"
        Me.MaxRate.valrevexGrpIndex = 1
        '
        'lblMaxRate
        '
        Me.lblMaxRate.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblMaxRate.Location = New System.Drawing.Point(7, 38)
        Me.lblMaxRate.Name = "lblMaxRate"
        Me.lblMaxRate.Size = New System.Drawing.Size(145, 21)
        Me.lblMaxRate.TabIndex = 11
        Me.lblMaxRate.Text = "Max Baud Rate"
        Me.lblMaxRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMaxRate.valrevexDpName = "MaxRate"
        Me.lblMaxRate.valrevexGrpIndex = 1
        '
        'grbDataPorts
        '
        Me.grbDataPorts.Controls.Add(Me.PortMode4)
        Me.grbDataPorts.Controls.Add(Me.RcvStatus4)
        Me.grbDataPorts.Controls.Add(Me.XmtStatus4)
        Me.grbDataPorts.Controls.Add(Me.PortMode3)
        Me.grbDataPorts.Controls.Add(Me.RcvStatus3)
        Me.grbDataPorts.Controls.Add(Me.XmtStatus3)
        Me.grbDataPorts.Controls.Add(Me.PortMode2)
        Me.grbDataPorts.Controls.Add(Me.RcvStatus2)
        Me.grbDataPorts.Controls.Add(Me.XmtStatus2)
        Me.grbDataPorts.Controls.Add(Me.PortMode1)
        Me.grbDataPorts.Controls.Add(Me.RcvStatus1)
        Me.grbDataPorts.Controls.Add(Me.XmtStatus1)
        Me.grbDataPorts.Controls.Add(Me.lblXmtStatus)
        Me.grbDataPorts.Controls.Add(Me.lblPortMode)
        Me.grbDataPorts.Controls.Add(Me.lblPort4)
        Me.grbDataPorts.Controls.Add(Me.lblPort3)
        Me.grbDataPorts.Controls.Add(Me.lblPort2)
        Me.grbDataPorts.Controls.Add(Me.lblPort1)
        Me.grbDataPorts.Controls.Add(Me.lblRcvStatus)
        Me.grbDataPorts.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDataPorts.Location = New System.Drawing.Point(16, 97)
        Me.grbDataPorts.Name = "grbDataPorts"
        Me.grbDataPorts.Size = New System.Drawing.Size(512, 103)
        Me.grbDataPorts.TabIndex = 24
        Me.grbDataPorts.TabStop = False
        Me.grbDataPorts.Text = " Data Ports"
        '
        'PortMode4
        '
        Me.PortMode4.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode4.ForeColor = System.Drawing.Color.Black
        Me.PortMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode4.ItemHeight = 13
        Me.PortMode4.Location = New System.Drawing.Point(404, 28)
        Me.PortMode4.MaxDropDownItems = 15
        Me.PortMode4.Name = "PortMode4"
        Me.PortMode4.Size = New System.Drawing.Size(100, 21)
        Me.PortMode4.TabIndex = 49
        Me.PortMode4.valrevexDisableText = False
        Me.PortMode4.valrevexDpAdditionalValue = "0"
        Me.PortMode4.valrevexDpMax = 0
        Me.PortMode4.valrevexDpMin = 0
        Me.PortMode4.valrevexDpName = "PortMode[4]"
        Me.PortMode4.valrevexGrpIndex = 1
        '
        'RcvStatus4
        '
        Me.RcvStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus4.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus4.Location = New System.Drawing.Point(404, 73)
        Me.RcvStatus4.Name = "RcvStatus4"
        Me.RcvStatus4.Size = New System.Drawing.Size(100, 21)
        Me.RcvStatus4.TabIndex = 46
        Me.RcvStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus4.valrevexDisableBackColor = False
        Me.RcvStatus4.valrevexDisableText = False
        Me.RcvStatus4.valrevexDpArrayIndex = 3
        Me.RcvStatus4.valrevexDpName = "RcvStatus"
        Me.RcvStatus4.valrevexGrpIndex = 1
        '
        'XmtStatus4
        '
        Me.XmtStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus4.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus4.Location = New System.Drawing.Point(404, 51)
        Me.XmtStatus4.Name = "XmtStatus4"
        Me.XmtStatus4.Size = New System.Drawing.Size(100, 21)
        Me.XmtStatus4.TabIndex = 45
        Me.XmtStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus4.valrevexDisableBackColor = False
        Me.XmtStatus4.valrevexDisableText = False
        Me.XmtStatus4.valrevexDpArrayIndex = 3
        Me.XmtStatus4.valrevexDpName = "XmtStatus"
        Me.XmtStatus4.valrevexGrpIndex = 1
        '
        'PortMode3
        '
        Me.PortMode3.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode3.ForeColor = System.Drawing.Color.Black
        Me.PortMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode3.ItemHeight = 13
        Me.PortMode3.Location = New System.Drawing.Point(300, 28)
        Me.PortMode3.MaxDropDownItems = 15
        Me.PortMode3.Name = "PortMode3"
        Me.PortMode3.Size = New System.Drawing.Size(100, 21)
        Me.PortMode3.TabIndex = 43
        Me.PortMode3.valrevexDisableText = False
        Me.PortMode3.valrevexDpAdditionalValue = "0"
        Me.PortMode3.valrevexDpMax = 0
        Me.PortMode3.valrevexDpMin = 0
        Me.PortMode3.valrevexDpName = "PortMode[3]"
        Me.PortMode3.valrevexGrpIndex = 1
        '
        'RcvStatus3
        '
        Me.RcvStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus3.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus3.Location = New System.Drawing.Point(300, 73)
        Me.RcvStatus3.Name = "RcvStatus3"
        Me.RcvStatus3.Size = New System.Drawing.Size(100, 21)
        Me.RcvStatus3.TabIndex = 40
        Me.RcvStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus3.valrevexDisableBackColor = False
        Me.RcvStatus3.valrevexDisableText = False
        Me.RcvStatus3.valrevexDpArrayIndex = 2
        Me.RcvStatus3.valrevexDpName = "RcvStatus"
        Me.RcvStatus3.valrevexGrpIndex = 1
        '
        'XmtStatus3
        '
        Me.XmtStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus3.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus3.Location = New System.Drawing.Point(300, 51)
        Me.XmtStatus3.Name = "XmtStatus3"
        Me.XmtStatus3.Size = New System.Drawing.Size(100, 21)
        Me.XmtStatus3.TabIndex = 39
        Me.XmtStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus3.valrevexDisableBackColor = False
        Me.XmtStatus3.valrevexDisableText = False
        Me.XmtStatus3.valrevexDpArrayIndex = 2
        Me.XmtStatus3.valrevexDpName = "XmtStatus"
        Me.XmtStatus3.valrevexGrpIndex = 1
        '
        'PortMode2
        '
        Me.PortMode2.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode2.ForeColor = System.Drawing.Color.Black
        Me.PortMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode2.ItemHeight = 13
        Me.PortMode2.Location = New System.Drawing.Point(196, 28)
        Me.PortMode2.MaxDropDownItems = 15
        Me.PortMode2.Name = "PortMode2"
        Me.PortMode2.Size = New System.Drawing.Size(100, 21)
        Me.PortMode2.TabIndex = 37
        Me.PortMode2.valrevexDisableText = False
        Me.PortMode2.valrevexDpAdditionalValue = "0"
        Me.PortMode2.valrevexDpMax = 0
        Me.PortMode2.valrevexDpMin = 0
        Me.PortMode2.valrevexDpName = "PortMode[2]"
        Me.PortMode2.valrevexGrpIndex = 1
        '
        'RcvStatus2
        '
        Me.RcvStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus2.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus2.Location = New System.Drawing.Point(196, 73)
        Me.RcvStatus2.Name = "RcvStatus2"
        Me.RcvStatus2.Size = New System.Drawing.Size(100, 21)
        Me.RcvStatus2.TabIndex = 34
        Me.RcvStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus2.valrevexDisableBackColor = False
        Me.RcvStatus2.valrevexDisableText = False
        Me.RcvStatus2.valrevexDpArrayIndex = 1
        Me.RcvStatus2.valrevexDpName = "RcvStatus"
        Me.RcvStatus2.valrevexGrpIndex = 1
        '
        'XmtStatus2
        '
        Me.XmtStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus2.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus2.Location = New System.Drawing.Point(196, 51)
        Me.XmtStatus2.Name = "XmtStatus2"
        Me.XmtStatus2.Size = New System.Drawing.Size(100, 21)
        Me.XmtStatus2.TabIndex = 33
        Me.XmtStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus2.valrevexDisableBackColor = False
        Me.XmtStatus2.valrevexDisableText = False
        Me.XmtStatus2.valrevexDpArrayIndex = 1
        Me.XmtStatus2.valrevexDpName = "XmtStatus"
        Me.XmtStatus2.valrevexGrpIndex = 1
        '
        'PortMode1
        '
        Me.PortMode1.BackColor = System.Drawing.SystemColors.Window
        Me.PortMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PortMode1.ForeColor = System.Drawing.Color.Black
        Me.PortMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.PortMode1.ItemHeight = 13
        Me.PortMode1.Location = New System.Drawing.Point(92, 28)
        Me.PortMode1.MaxDropDownItems = 15
        Me.PortMode1.Name = "PortMode1"
        Me.PortMode1.Size = New System.Drawing.Size(100, 21)
        Me.PortMode1.TabIndex = 31
        Me.PortMode1.valrevexDisableText = False
        Me.PortMode1.valrevexDpAdditionalValue = "0"
        Me.PortMode1.valrevexDpMax = 0
        Me.PortMode1.valrevexDpMin = 0
        Me.PortMode1.valrevexDpName = "PortMode[1]"
        Me.PortMode1.valrevexGrpIndex = 1
        '
        'RcvStatus1
        '
        Me.RcvStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus1.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvStatus1.Location = New System.Drawing.Point(92, 73)
        Me.RcvStatus1.Name = "RcvStatus1"
        Me.RcvStatus1.Size = New System.Drawing.Size(100, 21)
        Me.RcvStatus1.TabIndex = 19
        Me.RcvStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus1.valrevexDisableBackColor = False
        Me.RcvStatus1.valrevexDisableText = False
        Me.RcvStatus1.valrevexDpName = "RcvStatus"
        Me.RcvStatus1.valrevexGrpIndex = 1
        '
        'XmtStatus1
        '
        Me.XmtStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.XmtStatus1.Location = New System.Drawing.Point(92, 51)
        Me.XmtStatus1.Name = "XmtStatus1"
        Me.XmtStatus1.Size = New System.Drawing.Size(100, 21)
        Me.XmtStatus1.TabIndex = 18
        Me.XmtStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus1.valrevexDisableBackColor = False
        Me.XmtStatus1.valrevexDisableText = False
        Me.XmtStatus1.valrevexDpName = "XmtStatus"
        Me.XmtStatus1.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtStatus.Location = New System.Drawing.Point(7, 51)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(81, 21)
        Me.lblXmtStatus.TabIndex = 27
        Me.lblXmtStatus.Text = "XMT Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(7, 28)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(81, 21)
        Me.lblPortMode.TabIndex = 17
        Me.lblPortMode.Text = "Setup"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode[1]"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'lblPort4
        '
        Me.lblPort4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort4.Location = New System.Drawing.Point(404, 14)
        Me.lblPort4.Name = "lblPort4"
        Me.lblPort4.Size = New System.Drawing.Size(98, 15)
        Me.lblPort4.TabIndex = 50
        Me.lblPort4.Text = "Port 4"
        Me.lblPort4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPort3
        '
        Me.lblPort3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort3.Location = New System.Drawing.Point(300, 14)
        Me.lblPort3.Name = "lblPort3"
        Me.lblPort3.Size = New System.Drawing.Size(98, 15)
        Me.lblPort3.TabIndex = 44
        Me.lblPort3.Text = "Port 3"
        Me.lblPort3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPort2
        '
        Me.lblPort2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort2.Location = New System.Drawing.Point(196, 14)
        Me.lblPort2.Name = "lblPort2"
        Me.lblPort2.Size = New System.Drawing.Size(98, 15)
        Me.lblPort2.TabIndex = 38
        Me.lblPort2.Text = "Port 2"
        Me.lblPort2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPort1
        '
        Me.lblPort1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPort1.Location = New System.Drawing.Point(100, 14)
        Me.lblPort1.Name = "lblPort1"
        Me.lblPort1.Size = New System.Drawing.Size(90, 15)
        Me.lblPort1.TabIndex = 32
        Me.lblPort1.Text = "Port 1"
        Me.lblPort1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvStatus.Location = New System.Drawing.Point(7, 73)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(81, 21)
        Me.lblRcvStatus.TabIndex = 28
        Me.lblRcvStatus.Text = "RCV Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "RcvStatus"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbAddress.Location = New System.Drawing.Point(280, 394)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(248, 48)
        Me.grbAddress.TabIndex = 22
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(194, 17)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 4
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
        Me.Shelf.Location = New System.Drawing.Point(121, 17)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 3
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
        Me.Rack.Location = New System.Drawing.Point(38, 17)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(42, 21)
        Me.Rack.TabIndex = 2
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(168, 17)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(33, 21)
        Me.lblSlot.TabIndex = 3
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(88, 17)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(41, 21)
        Me.lblShelf.TabIndex = 2
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(6, 18)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(41, 21)
        Me.lblRack.TabIndex = 1
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Ports
        '
        Me.Ports.BackColor = System.Drawing.SystemColors.Window
        Me.Ports.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Ports.ForeColor = System.Drawing.Color.Black
        Me.Ports.FormatToType = valrevexComboBox.FormatType.None
        Me.Ports.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Ports.ItemHeight = 13
        Me.Ports.Location = New System.Drawing.Point(136, 15)
        Me.Ports.MaxDropDownItems = 10
        Me.Ports.Name = "Ports"
        Me.Ports.Size = New System.Drawing.Size(96, 21)
        Me.Ports.TabIndex = 12
        Me.Ports.valrevexDisableText = False
        Me.Ports.valrevexDpAdditionalValue = ""
        Me.Ports.valrevexDpMax = 0
        Me.Ports.valrevexDpMin = 0
        Me.Ports.valrevexDpName = "Ports"
        Me.Ports.valrevexGrpIndex = 1
        '
        'lblPorts
        '
        Me.lblPorts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPorts.Location = New System.Drawing.Point(7, 15)
        Me.lblPorts.Name = "lblPorts"
        Me.lblPorts.Size = New System.Drawing.Size(153, 21)
        Me.lblPorts.TabIndex = 11
        Me.lblPorts.Text = "Number of Ports"
        Me.lblPorts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPorts.valrevexDpName = "Ports"
        Me.lblPorts.valrevexGrpIndex = 1
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Channel.ItemHeight = 13
        Me.Channel.Location = New System.Drawing.Point(136, 24)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(90, 21)
        Me.Channel.TabIndex = 1
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = "-"
        Me.Channel.valrevexDpFillType = 1
        Me.Channel.valrevexDpMax = 24
        Me.Channel.valrevexDpMin = 1
        Me.Channel.valrevexDpName = "Channel"
        Me.Channel.valrevexGrpIndex = 1
        '
        'lblChannel
        '
        Me.lblChannel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel.Location = New System.Drawing.Point(7, 24)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(153, 21)
        Me.lblChannel.TabIndex = 0
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lblLine4)
        Me.GroupBox1.Controls.Add(Me.CtrlMode4)
        Me.GroupBox1.Controls.Add(Me.RcvCtrlStatus4)
        Me.GroupBox1.Controls.Add(Me.XmtCtrlStatus4)
        Me.GroupBox1.Controls.Add(Me.lblLine3)
        Me.GroupBox1.Controls.Add(Me.CtrlMode3)
        Me.GroupBox1.Controls.Add(Me.RcvCtrlStatus3)
        Me.GroupBox1.Controls.Add(Me.XmtCtrlStatus3)
        Me.GroupBox1.Controls.Add(Me.lblLine2)
        Me.GroupBox1.Controls.Add(Me.CtrlMode2)
        Me.GroupBox1.Controls.Add(Me.RcvCtrlStatus2)
        Me.GroupBox1.Controls.Add(Me.XmtCtrlStatus2)
        Me.GroupBox1.Controls.Add(Me.CtrlMode1)
        Me.GroupBox1.Controls.Add(Me.RcvCtrlStatus1)
        Me.GroupBox1.Controls.Add(Me.XmtCtrlStatus1)
        Me.GroupBox1.Controls.Add(Me.lblCtrlMode)
        Me.GroupBox1.Controls.Add(Me.lblXmtCtrlStatus)
        Me.GroupBox1.Controls.Add(Me.lblRcvCtrlStatus)
        Me.GroupBox1.Controls.Add(Me.lblLine1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 208)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(512, 104)
        Me.GroupBox1.TabIndex = 29
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Control Lines"
        '
        'lblLine4
        '
        Me.lblLine4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine4.Location = New System.Drawing.Point(404, 14)
        Me.lblLine4.Name = "lblLine4"
        Me.lblLine4.Size = New System.Drawing.Size(98, 15)
        Me.lblLine4.TabIndex = 50
        Me.lblLine4.Text = "Line 4"
        Me.lblLine4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtrlMode4
        '
        Me.CtrlMode4.BackColor = System.Drawing.SystemColors.Window
        Me.CtrlMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlMode4.ForeColor = System.Drawing.Color.Black
        Me.CtrlMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.CtrlMode4.ItemHeight = 13
        Me.CtrlMode4.Location = New System.Drawing.Point(404, 29)
        Me.CtrlMode4.MaxDropDownItems = 15
        Me.CtrlMode4.Name = "CtrlMode4"
        Me.CtrlMode4.Size = New System.Drawing.Size(100, 21)
        Me.CtrlMode4.TabIndex = 49
        Me.CtrlMode4.valrevexDisableText = False
        Me.CtrlMode4.valrevexDpAdditionalValue = "0"
        Me.CtrlMode4.valrevexDpArrayIndex = 3
        Me.CtrlMode4.valrevexDpMax = 0
        Me.CtrlMode4.valrevexDpMin = 0
        Me.CtrlMode4.valrevexDpName = "CtrlMode"
        Me.CtrlMode4.valrevexGrpIndex = 1
        '
        'RcvCtrlStatus4
        '
        Me.RcvCtrlStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.RcvCtrlStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvCtrlStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlStatus4.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.RcvCtrlStatus4.Location = New System.Drawing.Point(404, 73)
        Me.RcvCtrlStatus4.Name = "RcvCtrlStatus4"
        Me.RcvCtrlStatus4.Size = New System.Drawing.Size(100, 21)
        Me.RcvCtrlStatus4.TabIndex = 48
        Me.RcvCtrlStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvCtrlStatus4.valrevexDisableBackColor = False
        Me.RcvCtrlStatus4.valrevexDisableText = False
        Me.RcvCtrlStatus4.valrevexDpArrayIndex = 3
        Me.RcvCtrlStatus4.valrevexDpName = "RcvCtrlStatus"
        Me.RcvCtrlStatus4.valrevexGrpIndex = 1
        '
        'XmtCtrlStatus4
        '
        Me.XmtCtrlStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtCtrlStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtCtrlStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtCtrlStatus4.ForeColor = System.Drawing.Color.Black
        Me.XmtCtrlStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.XmtCtrlStatus4.Location = New System.Drawing.Point(404, 51)
        Me.XmtCtrlStatus4.Name = "XmtCtrlStatus4"
        Me.XmtCtrlStatus4.Size = New System.Drawing.Size(100, 21)
        Me.XmtCtrlStatus4.TabIndex = 47
        Me.XmtCtrlStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtCtrlStatus4.valrevexDisableBackColor = False
        Me.XmtCtrlStatus4.valrevexDisableText = False
        Me.XmtCtrlStatus4.valrevexDpArrayIndex = 3
        Me.XmtCtrlStatus4.valrevexDpName = "XmtCtrlStatus"
        Me.XmtCtrlStatus4.valrevexGrpIndex = 1
        '
        'lblLine3
        '
        Me.lblLine3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine3.Location = New System.Drawing.Point(300, 14)
        Me.lblLine3.Name = "lblLine3"
        Me.lblLine3.Size = New System.Drawing.Size(98, 15)
        Me.lblLine3.TabIndex = 44
        Me.lblLine3.Text = "Line 3"
        Me.lblLine3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtrlMode3
        '
        Me.CtrlMode3.BackColor = System.Drawing.SystemColors.Window
        Me.CtrlMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlMode3.ForeColor = System.Drawing.Color.Black
        Me.CtrlMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.CtrlMode3.ItemHeight = 13
        Me.CtrlMode3.Location = New System.Drawing.Point(300, 29)
        Me.CtrlMode3.MaxDropDownItems = 15
        Me.CtrlMode3.Name = "CtrlMode3"
        Me.CtrlMode3.Size = New System.Drawing.Size(100, 21)
        Me.CtrlMode3.TabIndex = 43
        Me.CtrlMode3.valrevexDisableText = False
        Me.CtrlMode3.valrevexDpAdditionalValue = "0"
        Me.CtrlMode3.valrevexDpArrayIndex = 2
        Me.CtrlMode3.valrevexDpMax = 0
        Me.CtrlMode3.valrevexDpMin = 0
        Me.CtrlMode3.valrevexDpName = "CtrlMode"
        Me.CtrlMode3.valrevexGrpIndex = 1
        '
        'RcvCtrlStatus3
        '
        Me.RcvCtrlStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.RcvCtrlStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvCtrlStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlStatus3.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.RcvCtrlStatus3.Location = New System.Drawing.Point(300, 73)
        Me.RcvCtrlStatus3.Name = "RcvCtrlStatus3"
        Me.RcvCtrlStatus3.Size = New System.Drawing.Size(100, 21)
        Me.RcvCtrlStatus3.TabIndex = 42
        Me.RcvCtrlStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvCtrlStatus3.valrevexDisableBackColor = False
        Me.RcvCtrlStatus3.valrevexDisableText = False
        Me.RcvCtrlStatus3.valrevexDpArrayIndex = 2
        Me.RcvCtrlStatus3.valrevexDpName = "RcvCtrlStatus"
        Me.RcvCtrlStatus3.valrevexGrpIndex = 1
        '
        'XmtCtrlStatus3
        '
        Me.XmtCtrlStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtCtrlStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtCtrlStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtCtrlStatus3.ForeColor = System.Drawing.Color.Black
        Me.XmtCtrlStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.XmtCtrlStatus3.Location = New System.Drawing.Point(300, 51)
        Me.XmtCtrlStatus3.Name = "XmtCtrlStatus3"
        Me.XmtCtrlStatus3.Size = New System.Drawing.Size(100, 21)
        Me.XmtCtrlStatus3.TabIndex = 41
        Me.XmtCtrlStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtCtrlStatus3.valrevexDisableBackColor = False
        Me.XmtCtrlStatus3.valrevexDisableText = False
        Me.XmtCtrlStatus3.valrevexDpArrayIndex = 2
        Me.XmtCtrlStatus3.valrevexDpName = "XmtCtrlStatus"
        Me.XmtCtrlStatus3.valrevexGrpIndex = 1
        '
        'lblLine2
        '
        Me.lblLine2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine2.Location = New System.Drawing.Point(196, 14)
        Me.lblLine2.Name = "lblLine2"
        Me.lblLine2.Size = New System.Drawing.Size(98, 15)
        Me.lblLine2.TabIndex = 38
        Me.lblLine2.Text = "Line 2"
        Me.lblLine2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CtrlMode2
        '
        Me.CtrlMode2.BackColor = System.Drawing.SystemColors.Window
        Me.CtrlMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlMode2.ForeColor = System.Drawing.Color.Black
        Me.CtrlMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.CtrlMode2.ItemHeight = 13
        Me.CtrlMode2.Location = New System.Drawing.Point(196, 29)
        Me.CtrlMode2.MaxDropDownItems = 15
        Me.CtrlMode2.Name = "CtrlMode2"
        Me.CtrlMode2.Size = New System.Drawing.Size(100, 21)
        Me.CtrlMode2.TabIndex = 37
        Me.CtrlMode2.valrevexDisableText = False
        Me.CtrlMode2.valrevexDpAdditionalValue = "0"
        Me.CtrlMode2.valrevexDpArrayIndex = 1
        Me.CtrlMode2.valrevexDpMax = 0
        Me.CtrlMode2.valrevexDpMin = 0
        Me.CtrlMode2.valrevexDpName = "CtrlMode"
        Me.CtrlMode2.valrevexGrpIndex = 1
        '
        'RcvCtrlStatus2
        '
        Me.RcvCtrlStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.RcvCtrlStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvCtrlStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlStatus2.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.RcvCtrlStatus2.Location = New System.Drawing.Point(196, 73)
        Me.RcvCtrlStatus2.Name = "RcvCtrlStatus2"
        Me.RcvCtrlStatus2.Size = New System.Drawing.Size(100, 21)
        Me.RcvCtrlStatus2.TabIndex = 36
        Me.RcvCtrlStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvCtrlStatus2.valrevexDisableBackColor = False
        Me.RcvCtrlStatus2.valrevexDisableText = False
        Me.RcvCtrlStatus2.valrevexDpArrayIndex = 1
        Me.RcvCtrlStatus2.valrevexDpName = "RcvCtrlStatus"
        Me.RcvCtrlStatus2.valrevexGrpIndex = 1
        '
        'XmtCtrlStatus2
        '
        Me.XmtCtrlStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtCtrlStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtCtrlStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtCtrlStatus2.ForeColor = System.Drawing.Color.Black
        Me.XmtCtrlStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.XmtCtrlStatus2.Location = New System.Drawing.Point(196, 51)
        Me.XmtCtrlStatus2.Name = "XmtCtrlStatus2"
        Me.XmtCtrlStatus2.Size = New System.Drawing.Size(100, 21)
        Me.XmtCtrlStatus2.TabIndex = 35
        Me.XmtCtrlStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtCtrlStatus2.valrevexDisableBackColor = False
        Me.XmtCtrlStatus2.valrevexDisableText = False
        Me.XmtCtrlStatus2.valrevexDpArrayIndex = 1
        Me.XmtCtrlStatus2.valrevexDpName = "XmtCtrlStatus"
        Me.XmtCtrlStatus2.valrevexGrpIndex = 1
        '
        'CtrlMode1
        '
        Me.CtrlMode1.BackColor = System.Drawing.SystemColors.Window
        Me.CtrlMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CtrlMode1.ForeColor = System.Drawing.Color.Black
        Me.CtrlMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.CtrlMode1.ItemHeight = 13
        Me.CtrlMode1.Location = New System.Drawing.Point(92, 29)
        Me.CtrlMode1.MaxDropDownItems = 15
        Me.CtrlMode1.Name = "CtrlMode1"
        Me.CtrlMode1.Size = New System.Drawing.Size(100, 21)
        Me.CtrlMode1.TabIndex = 31
        Me.CtrlMode1.valrevexDisableText = False
        Me.CtrlMode1.valrevexDpAdditionalValue = "0"
        Me.CtrlMode1.valrevexDpMax = 0
        Me.CtrlMode1.valrevexDpMin = 0
        Me.CtrlMode1.valrevexDpName = "CtrlMode"
        Me.CtrlMode1.valrevexGrpIndex = 1
        '
        'RcvCtrlStatus1
        '
        Me.RcvCtrlStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvCtrlStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvCtrlStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlStatus1.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvCtrlStatus1.Location = New System.Drawing.Point(92, 73)
        Me.RcvCtrlStatus1.Name = "RcvCtrlStatus1"
        Me.RcvCtrlStatus1.Size = New System.Drawing.Size(100, 21)
        Me.RcvCtrlStatus1.TabIndex = 21
        Me.RcvCtrlStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvCtrlStatus1.valrevexDisableBackColor = False
        Me.RcvCtrlStatus1.valrevexDisableText = False
        Me.RcvCtrlStatus1.valrevexDpName = "RcvCtrlStatus"
        Me.RcvCtrlStatus1.valrevexGrpIndex = 1
        '
        'XmtCtrlStatus1
        '
        Me.XmtCtrlStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtCtrlStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtCtrlStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtCtrlStatus1.ForeColor = System.Drawing.Color.Black
        Me.XmtCtrlStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.XmtCtrlStatus1.Location = New System.Drawing.Point(92, 51)
        Me.XmtCtrlStatus1.Name = "XmtCtrlStatus1"
        Me.XmtCtrlStatus1.Size = New System.Drawing.Size(100, 21)
        Me.XmtCtrlStatus1.TabIndex = 20
        Me.XmtCtrlStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtCtrlStatus1.valrevexDisableBackColor = False
        Me.XmtCtrlStatus1.valrevexDisableText = False
        Me.XmtCtrlStatus1.valrevexDpName = "XmtCtrlStatus"
        Me.XmtCtrlStatus1.valrevexGrpIndex = 1
        '
        'lblCtrlMode
        '
        Me.lblCtrlMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCtrlMode.Location = New System.Drawing.Point(7, 29)
        Me.lblCtrlMode.Name = "lblCtrlMode"
        Me.lblCtrlMode.Size = New System.Drawing.Size(81, 21)
        Me.lblCtrlMode.TabIndex = 17
        Me.lblCtrlMode.Text = "Setup"
        Me.lblCtrlMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCtrlMode.valrevexDpName = "CtrlMode"
        Me.lblCtrlMode.valrevexGrpIndex = 1
        '
        'lblXmtCtrlStatus
        '
        Me.lblXmtCtrlStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtCtrlStatus.Location = New System.Drawing.Point(7, 51)
        Me.lblXmtCtrlStatus.Name = "lblXmtCtrlStatus"
        Me.lblXmtCtrlStatus.Size = New System.Drawing.Size(81, 21)
        Me.lblXmtCtrlStatus.TabIndex = 29
        Me.lblXmtCtrlStatus.Text = "XMT Status"
        Me.lblXmtCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtCtrlStatus.valrevexDpName = "XmtCtrlStatus"
        Me.lblXmtCtrlStatus.valrevexGrpIndex = 1
        '
        'lblRcvCtrlStatus
        '
        Me.lblRcvCtrlStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvCtrlStatus.Location = New System.Drawing.Point(7, 73)
        Me.lblRcvCtrlStatus.Name = "lblRcvCtrlStatus"
        Me.lblRcvCtrlStatus.Size = New System.Drawing.Size(81, 21)
        Me.lblRcvCtrlStatus.TabIndex = 30
        Me.lblRcvCtrlStatus.Text = "RCV Status"
        Me.lblRcvCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvCtrlStatus.valrevexDpName = "RcvCtrlStatus"
        Me.lblRcvCtrlStatus.valrevexGrpIndex = 1
        '
        'lblLine1
        '
        Me.lblLine1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLine1.Location = New System.Drawing.Point(108, 14)
        Me.lblLine1.Name = "lblLine1"
        Me.lblLine1.Size = New System.Drawing.Size(75, 15)
        Me.lblLine1.TabIndex = 32
        Me.lblLine1.Text = "Line 1"
        Me.lblLine1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.Location = New System.Drawing.Point(16, 24)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(236, 65)
        Me.grbChannelSetup.TabIndex = 30
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'grbPortSetup
        '
        Me.grbPortSetup.Controls.Add(Me.Ports)
        Me.grbPortSetup.Controls.Add(Me.lblPorts)
        Me.grbPortSetup.Controls.Add(Me.MaxRate)
        Me.grbPortSetup.Controls.Add(Me.lblMaxRate)
        Me.grbPortSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbPortSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPortSetup.Location = New System.Drawing.Point(288, 24)
        Me.grbPortSetup.Name = "grbPortSetup"
        Me.grbPortSetup.Size = New System.Drawing.Size(240, 65)
        Me.grbPortSetup.TabIndex = 31
        Me.grbPortSetup.TabStop = False
        Me.grbPortSetup.Text = " Port Setup"
        '
        'grbPrbsTest
        '
        Me.grbPrbsTest.Controls.Add(Me.GenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.lblGenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.PrbsReset)
        Me.grbPrbsTest.Controls.Add(Me.PrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.lblPrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.AnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.lblAnalyzerMode)
        Me.grbPrbsTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPrbsTest.Location = New System.Drawing.Point(16, 314)
        Me.grbPrbsTest.Name = "grbPrbsTest"
        Me.grbPrbsTest.Size = New System.Drawing.Size(240, 128)
        Me.grbPrbsTest.TabIndex = 32
        Me.grbPrbsTest.TabStop = False
        Me.grbPrbsTest.Text = " PRBS Tests"
        '
        'GenStatusEnabled
        '
        Me.GenStatusEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.GenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenStatusEnabled.ForeColor = System.Drawing.Color.Black
        Me.GenStatusEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.GenStatusEnabled.ItemHeight = 13
        Me.GenStatusEnabled.Location = New System.Drawing.Point(109, 18)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(120, 21)
        Me.GenStatusEnabled.TabIndex = 23
        Me.GenStatusEnabled.valrevexDisableText = False
        Me.GenStatusEnabled.valrevexDpAdditionalValue = "0"
        Me.GenStatusEnabled.valrevexDpMax = 0
        Me.GenStatusEnabled.valrevexDpMin = 0
        Me.GenStatusEnabled.valrevexDpName = "GenStatus"
        Me.GenStatusEnabled.valrevexGrpIndex = 1
        '
        'lblGenStatusEnabled
        '
        Me.lblGenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenStatusEnabled.Location = New System.Drawing.Point(7, 18)
        Me.lblGenStatusEnabled.Name = "lblGenStatusEnabled"
        Me.lblGenStatusEnabled.Size = New System.Drawing.Size(124, 21)
        Me.lblGenStatusEnabled.TabIndex = 22
        Me.lblGenStatusEnabled.Text = "PRBS Generator"
        Me.lblGenStatusEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGenStatusEnabled.valrevexDpName = "GenStatus"
        Me.lblGenStatusEnabled.valrevexGrpIndex = 1
        '
        'PrbsReset
        '
        Me.PrbsReset.Appearance = System.Windows.Forms.Appearance.Button
        Me.PrbsReset.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsReset.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrbsReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsReset.ForeColor = System.Drawing.Color.Black
        Me.PrbsReset.Location = New System.Drawing.Point(109, 96)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(120, 22)
        Me.PrbsReset.TabIndex = 28
        Me.PrbsReset.Text = "Reset Count"
        Me.PrbsReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsReset.valrevexDisableBackColor = True
        Me.PrbsReset.valrevexDisableText = False
        Me.PrbsReset.valrevexDpName = "PrbsReset"
        Me.PrbsReset.valrevexGrpIndex = 1
        '
        'PrbsCount
        '
        Me.PrbsCount.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsCount.Location = New System.Drawing.Point(109, 66)
        Me.PrbsCount.Name = "PrbsCount"
        Me.PrbsCount.Size = New System.Drawing.Size(120, 21)
        Me.PrbsCount.TabIndex = 27
        Me.PrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount.valrevexDisableBackColor = False
        Me.PrbsCount.valrevexDisableText = False
        Me.PrbsCount.valrevexDpName = "PrbsCount"
        Me.PrbsCount.valrevexGrpIndex = 1
        '
        'lblPrbsCount
        '
        Me.lblPrbsCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsCount.Location = New System.Drawing.Point(7, 66)
        Me.lblPrbsCount.Name = "lblPrbsCount"
        Me.lblPrbsCount.Size = New System.Drawing.Size(124, 21)
        Me.lblPrbsCount.TabIndex = 26
        Me.lblPrbsCount.Text = "Test Result"
        Me.lblPrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsCount.valrevexDpName = "PrbsCount"
        Me.lblPrbsCount.valrevexGrpIndex = 1
        '
        'AnalyzerMode
        '
        Me.AnalyzerMode.BackColor = System.Drawing.SystemColors.Window
        Me.AnalyzerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMode.ForeColor = System.Drawing.Color.Black
        Me.AnalyzerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.AnalyzerMode.ItemHeight = 13
        Me.AnalyzerMode.Location = New System.Drawing.Point(109, 42)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(120, 21)
        Me.AnalyzerMode.TabIndex = 25
        Me.AnalyzerMode.valrevexDisableText = False
        Me.AnalyzerMode.valrevexDpAdditionalValue = "-"
        Me.AnalyzerMode.valrevexDpMax = 0
        Me.AnalyzerMode.valrevexDpMin = 0
        Me.AnalyzerMode.valrevexDpName = "AnalyzerMode"
        Me.AnalyzerMode.valrevexGrpIndex = 1
        '
        'lblAnalyzerMode
        '
        Me.lblAnalyzerMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 42)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(124, 21)
        Me.lblAnalyzerMode.TabIndex = 24
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "AnalyzerMode"
        Me.lblAnalyzerMode.valrevexGrpIndex = 1
        '
        'LS
        '
        Me.Controls.Add(Me.grbPrbsTest)
        Me.Controls.Add(Me.grbPortSetup)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbDataPorts)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "LS"
        Me.Size = New System.Drawing.Size(544, 520)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbDataPorts, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.grbPortSetup, 0)
        Me.Controls.SetChildIndex(Me.grbPrbsTest, 0)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbDataPorts.ResumeLayout(False)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbPortSetup.ResumeLayout(False)
        Me.grbPrbsTest.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
