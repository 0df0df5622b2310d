<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class HS
    Inherits UnitBaseControl

    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents grbDataSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbPrbsTest As System.Windows.Forms.GroupBox
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents ShelfClock As valrevexLabel
    Friend WithEvents lblShelfClock As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents RcvCtrlStatus As valrevexLabel
    Friend WithEvents XmtCtrlStatus As valrevexLabel
    Friend WithEvents lblXmtCtrlStatus As valrevexHeader
    Friend WithEvents lblRcvCtrlStatus As valrevexHeader
    Friend WithEvents RcvStatus As valrevexLabel
    Friend WithEvents XmtStatus As valrevexLabel
    Friend WithEvents lblRcvStatus As valrevexHeader
    Friend WithEvents lblXmtStatus As valrevexHeader
    Friend WithEvents lblRcvCtrlMode As valrevexHeader
    Friend WithEvents PrbsCount As valrevexLabel
    Friend WithEvents lblPrbsCount As valrevexHeader
    Friend WithEvents Mode As valrevexComboBox
    Friend WithEvents lblMode As valrevexHeader
    Friend WithEvents RcvClkPolarity As valrevexComboBox
    Friend WithEvents lblRcvClkPolarity As valrevexHeader
    Friend WithEvents XmtClkPolarity As valrevexComboBox
    Friend WithEvents lblXmtClkPolarity As valrevexHeader
    Friend WithEvents LinkMode As valrevexComboBox
    Friend WithEvents lblLinkMode As valrevexHeader
    Friend WithEvents lblGenStatus As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grbDataMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbCtrlLineMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents PrbsReset As valrevexCheckBox
    Friend WithEvents grbBC96Setup As System.Windows.Forms.GroupBox
    Friend WithEvents RcvdAddress As valrevexLabel
    Friend WithEvents Addressable As valrevexCheckBox
    Friend WithEvents MyAddress As valrevexSpinBoxInt
    Friend WithEvents lblMyAddress As valrevexHeader
    Friend WithEvents FarAddress As valrevexSpinBoxInt
    Friend WithEvents lblFarAddress As valrevexHeader
    Friend WithEvents AIS As valrevexLabel
    Friend WithEvents lblRcvdAddress As valrevexHeader
    Friend WithEvents Loopback As valrevexComboBox
    Friend WithEvents lblLoopback As valrevexHeader
    Friend WithEvents RcvCtrlMode As valrevexComboBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbDataMonitor = New System.Windows.Forms.GroupBox()
        Me.RcvStatus = New valrevexLabel()
        Me.XmtStatus = New valrevexLabel()
        Me.lblRcvStatus = New valrevexHeader()
        Me.lblXmtStatus = New valrevexHeader()
        Me.RcvCtrlStatus = New valrevexLabel()
        Me.XmtCtrlStatus = New valrevexLabel()
        Me.lblRcvCtrlMode = New valrevexHeader()
        Me.lblXmtCtrlStatus = New valrevexHeader()
        Me.lblRcvCtrlStatus = New valrevexHeader()
        Me.grbDataSetup = New System.Windows.Forms.GroupBox()
        Me.RcvCtrlMode = New valrevexComboBox()
        Me.Mode = New valrevexComboBox()
        Me.RcvClkPolarity = New valrevexComboBox()
        Me.lblRcvClkPolarity = New valrevexHeader()
        Me.XmtClkPolarity = New valrevexComboBox()
        Me.lblXmtClkPolarity = New valrevexHeader()
        Me.LinkMode = New valrevexComboBox()
        Me.lblLinkMode = New valrevexHeader()
        Me.lblMode = New valrevexHeader()
        Me.grbPrbsTest = New System.Windows.Forms.GroupBox()
        Me.Loopback = New valrevexComboBox()
        Me.lblLoopback = New valrevexHeader()
        Me.PrbsCount = New valrevexLabel()
        Me.lblPrbsCount = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.PrbsReset = New valrevexCheckBox()
        Me.lblGenStatus = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.ShelfClock = New valrevexLabel()
        Me.lblShelfClock = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.grbCtrlLineMonitor = New System.Windows.Forms.GroupBox()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.RcvdAddress = New valrevexLabel()
        Me.Addressable = New valrevexCheckBox()
        Me.MyAddress = New valrevexSpinBoxInt()
        Me.lblMyAddress = New valrevexHeader()
        Me.FarAddress = New valrevexSpinBoxInt()
        Me.lblFarAddress = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.lblRcvdAddress = New valrevexHeader()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbDataMonitor.SuspendLayout()
        Me.grbDataSetup.SuspendLayout()
        Me.grbPrbsTest.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbCtrlLineMonitor.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(534, 24)
        Me.lblUnitName.Text = "HS DATA (86446-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(13, 406)
        Me.lblHelp.Size = New System.Drawing.Size(496, 48)
        Me.lblHelp.TabIndex = 46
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
        Me.grbAddress.Location = New System.Drawing.Point(13, 348)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(256, 51)
        Me.grbAddress.TabIndex = 16
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(205, 24)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 22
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
        Me.Shelf.Location = New System.Drawing.Point(127, 24)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 20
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
        Me.Rack.Location = New System.Drawing.Point(40, 24)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 18
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(177, 24)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(41, 21)
        Me.lblSlot.TabIndex = 21
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(95, 24)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(41, 21)
        Me.lblShelf.TabIndex = 19
        Me.lblShelf.Text = "Shelf"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(7, 24)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(49, 21)
        Me.lblRack.TabIndex = 17
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Channel.ItemHeight = 13
        Me.Channel.Location = New System.Drawing.Point(153, 24)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(90, 21)
        Me.Channel.TabIndex = 4
        Me.Channel.ValuesToDiscard = Nothing
        Me.Channel.ValuesToKeep = Nothing
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = "-"
        Me.Channel.valrevexDpFillType = valrevexComboBox.DpFillType.FromMinToMax
        Me.Channel.valrevexDpMax = 24
        Me.Channel.valrevexDpMin = 1
        Me.Channel.valrevexDpName = "Channel"
        Me.Channel.valrevexGrpIndex = 1
        '
        'lblChannel
        '
        Me.lblChannel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel.Location = New System.Drawing.Point(8, 24)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(137, 21)
        Me.lblChannel.TabIndex = 3
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbDataMonitor
        '
        Me.grbDataMonitor.Controls.Add(Me.RcvStatus)
        Me.grbDataMonitor.Controls.Add(Me.XmtStatus)
        Me.grbDataMonitor.Controls.Add(Me.lblRcvStatus)
        Me.grbDataMonitor.Controls.Add(Me.lblXmtStatus)
        Me.grbDataMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDataMonitor.Location = New System.Drawing.Point(279, 177)
        Me.grbDataMonitor.Name = "grbDataMonitor"
        Me.grbDataMonitor.Size = New System.Drawing.Size(230, 68)
        Me.grbDataMonitor.TabIndex = 31
        Me.grbDataMonitor.TabStop = False
        Me.grbDataMonitor.Text = " Data Monitor"
        '
        'RcvStatus
        '
        Me.RcvStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvStatus.Location = New System.Drawing.Point(132, 40)
        Me.RcvStatus.Name = "RcvStatus"
        Me.RcvStatus.Size = New System.Drawing.Size(90, 21)
        Me.RcvStatus.TabIndex = 35
        Me.RcvStatus.Text = "-"
        Me.RcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvStatus.valrevexDisableBackColor = False
        Me.RcvStatus.valrevexDisableText = False
        Me.RcvStatus.valrevexDpName = "RcvStatus"
        Me.RcvStatus.valrevexGrpIndex = 1
        '
        'XmtStatus
        '
        Me.XmtStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.XmtStatus.Location = New System.Drawing.Point(132, 17)
        Me.XmtStatus.Name = "XmtStatus"
        Me.XmtStatus.Size = New System.Drawing.Size(90, 21)
        Me.XmtStatus.TabIndex = 33
        Me.XmtStatus.Text = "-"
        Me.XmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtStatus.valrevexDisableBackColor = False
        Me.XmtStatus.valrevexDisableText = False
        Me.XmtStatus.valrevexDpName = "XmtStatus"
        Me.XmtStatus.valrevexGrpIndex = 1
        '
        'lblRcvStatus
        '
        Me.lblRcvStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvStatus.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvStatus.Name = "lblRcvStatus"
        Me.lblRcvStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvStatus.TabIndex = 34
        Me.lblRcvStatus.Text = "RCV Data Status"
        Me.lblRcvStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvStatus.valrevexDpName = "RcvStatus"
        Me.lblRcvStatus.valrevexGrpIndex = 1
        '
        'lblXmtStatus
        '
        Me.lblXmtStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtStatus.Location = New System.Drawing.Point(7, 17)
        Me.lblXmtStatus.Name = "lblXmtStatus"
        Me.lblXmtStatus.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtStatus.TabIndex = 32
        Me.lblXmtStatus.Text = "XMT Data Status"
        Me.lblXmtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtStatus.valrevexDpName = "XmtStatus"
        Me.lblXmtStatus.valrevexGrpIndex = 1
        '
        'RcvCtrlStatus
        '
        Me.RcvCtrlStatus.BackColor = System.Drawing.SystemColors.Control
        Me.RcvCtrlStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvCtrlStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlStatus.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvCtrlStatus.Location = New System.Drawing.Point(132, 40)
        Me.RcvCtrlStatus.Name = "RcvCtrlStatus"
        Me.RcvCtrlStatus.Size = New System.Drawing.Size(90, 21)
        Me.RcvCtrlStatus.TabIndex = 40
        Me.RcvCtrlStatus.Text = "-"
        Me.RcvCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvCtrlStatus.valrevexDisableBackColor = False
        Me.RcvCtrlStatus.valrevexDisableText = False
        Me.RcvCtrlStatus.valrevexDpName = "RcvCtrlStatus"
        Me.RcvCtrlStatus.valrevexGrpIndex = 1
        '
        'XmtCtrlStatus
        '
        Me.XmtCtrlStatus.BackColor = System.Drawing.SystemColors.Control
        Me.XmtCtrlStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.XmtCtrlStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtCtrlStatus.ForeColor = System.Drawing.Color.Black
        Me.XmtCtrlStatus.FormatToType = valrevexLabel.FormatType.Int
        Me.XmtCtrlStatus.Location = New System.Drawing.Point(132, 17)
        Me.XmtCtrlStatus.Name = "XmtCtrlStatus"
        Me.XmtCtrlStatus.Size = New System.Drawing.Size(90, 21)
        Me.XmtCtrlStatus.TabIndex = 38
        Me.XmtCtrlStatus.Text = "-"
        Me.XmtCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtCtrlStatus.valrevexDisableBackColor = False
        Me.XmtCtrlStatus.valrevexDisableText = False
        Me.XmtCtrlStatus.valrevexDpName = "XmtCtrlStatus"
        Me.XmtCtrlStatus.valrevexGrpIndex = 1
        '
        'lblRcvCtrlMode
        '
        Me.lblRcvCtrlMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvCtrlMode.Location = New System.Drawing.Point(7, 115)
        Me.lblRcvCtrlMode.Name = "lblRcvCtrlMode"
        Me.lblRcvCtrlMode.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvCtrlMode.TabIndex = 14
        Me.lblRcvCtrlMode.Text = "RCV Ctrl Line Mode"
        Me.lblRcvCtrlMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvCtrlMode.valrevexDpName = "RcvCtrlMode"
        Me.lblRcvCtrlMode.valrevexGrpIndex = 1
        '
        'lblXmtCtrlStatus
        '
        Me.lblXmtCtrlStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtCtrlStatus.Location = New System.Drawing.Point(7, 17)
        Me.lblXmtCtrlStatus.Name = "lblXmtCtrlStatus"
        Me.lblXmtCtrlStatus.Size = New System.Drawing.Size(145, 21)
        Me.lblXmtCtrlStatus.TabIndex = 37
        Me.lblXmtCtrlStatus.Text = "XMT Ctrl Line Status"
        Me.lblXmtCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtCtrlStatus.valrevexDpName = "XmtCtrlStatus"
        Me.lblXmtCtrlStatus.valrevexGrpIndex = 1
        '
        'lblRcvCtrlStatus
        '
        Me.lblRcvCtrlStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvCtrlStatus.Location = New System.Drawing.Point(7, 40)
        Me.lblRcvCtrlStatus.Name = "lblRcvCtrlStatus"
        Me.lblRcvCtrlStatus.Size = New System.Drawing.Size(145, 21)
        Me.lblRcvCtrlStatus.TabIndex = 39
        Me.lblRcvCtrlStatus.Text = "RCV Ctrl Line Status"
        Me.lblRcvCtrlStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvCtrlStatus.valrevexDpName = "RcvCtrlStatus"
        Me.lblRcvCtrlStatus.valrevexGrpIndex = 1
        '
        'grbDataSetup
        '
        Me.grbDataSetup.Controls.Add(Me.RcvCtrlMode)
        Me.grbDataSetup.Controls.Add(Me.Mode)
        Me.grbDataSetup.Controls.Add(Me.RcvClkPolarity)
        Me.grbDataSetup.Controls.Add(Me.lblRcvClkPolarity)
        Me.grbDataSetup.Controls.Add(Me.XmtClkPolarity)
        Me.grbDataSetup.Controls.Add(Me.lblXmtClkPolarity)
        Me.grbDataSetup.Controls.Add(Me.LinkMode)
        Me.grbDataSetup.Controls.Add(Me.lblLinkMode)
        Me.grbDataSetup.Controls.Add(Me.lblMode)
        Me.grbDataSetup.Controls.Add(Me.lblRcvCtrlMode)
        Me.grbDataSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbDataSetup.Location = New System.Drawing.Point(13, 201)
        Me.grbDataSetup.Name = "grbDataSetup"
        Me.grbDataSetup.Size = New System.Drawing.Size(256, 144)
        Me.grbDataSetup.TabIndex = 5
        Me.grbDataSetup.TabStop = False
        Me.grbDataSetup.Text = " Port Setup"
        '
        'RcvCtrlMode
        '
        Me.RcvCtrlMode.BackColor = System.Drawing.SystemColors.Window
        Me.RcvCtrlMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvCtrlMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvCtrlMode.ForeColor = System.Drawing.Color.Black
        Me.RcvCtrlMode.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvCtrlMode.ItemHeight = 13
        Me.RcvCtrlMode.Location = New System.Drawing.Point(134, 115)
        Me.RcvCtrlMode.MaxDropDownItems = 15
        Me.RcvCtrlMode.Name = "RcvCtrlMode"
        Me.RcvCtrlMode.Size = New System.Drawing.Size(112, 21)
        Me.RcvCtrlMode.TabIndex = 15
        Me.RcvCtrlMode.ValuesToDiscard = Nothing
        Me.RcvCtrlMode.ValuesToKeep = Nothing
        Me.RcvCtrlMode.valrevexDisableText = False
        Me.RcvCtrlMode.valrevexDpAdditionalValue = "0"
        Me.RcvCtrlMode.valrevexDpMax = 0
        Me.RcvCtrlMode.valrevexDpMin = 0
        Me.RcvCtrlMode.valrevexDpName = "RcvCtrlMode"
        Me.RcvCtrlMode.valrevexGrpIndex = 1
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.SystemColors.Window
        Me.Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Mode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mode.ForeColor = System.Drawing.Color.Black
        Me.Mode.FormatToType = valrevexComboBox.FormatType.None
        Me.Mode.ItemHeight = 13
        Me.Mode.Location = New System.Drawing.Point(134, 46)
        Me.Mode.MaxDropDownItems = 15
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(112, 21)
        Me.Mode.TabIndex = 9
        Me.Mode.ValuesToDiscard = Nothing
        Me.Mode.ValuesToKeep = Nothing
        Me.Mode.valrevexDisableText = False
        Me.Mode.valrevexDpAdditionalValue = "0"
        Me.Mode.valrevexDpMax = 0
        Me.Mode.valrevexDpMin = 0
        Me.Mode.valrevexDpName = "Mode"
        Me.Mode.valrevexGrpIndex = 1
        '
        'RcvClkPolarity
        '
        Me.RcvClkPolarity.BackColor = System.Drawing.SystemColors.Window
        Me.RcvClkPolarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvClkPolarity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvClkPolarity.ForeColor = System.Drawing.Color.Black
        Me.RcvClkPolarity.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvClkPolarity.ItemHeight = 13
        Me.RcvClkPolarity.Location = New System.Drawing.Point(134, 92)
        Me.RcvClkPolarity.MaxDropDownItems = 15
        Me.RcvClkPolarity.Name = "RcvClkPolarity"
        Me.RcvClkPolarity.Size = New System.Drawing.Size(112, 21)
        Me.RcvClkPolarity.TabIndex = 13
        Me.RcvClkPolarity.ValuesToDiscard = Nothing
        Me.RcvClkPolarity.ValuesToKeep = Nothing
        Me.RcvClkPolarity.valrevexDisableText = False
        Me.RcvClkPolarity.valrevexDpAdditionalValue = "0"
        Me.RcvClkPolarity.valrevexDpMax = 0
        Me.RcvClkPolarity.valrevexDpMin = 0
        Me.RcvClkPolarity.valrevexDpName = "RcvClkPolarity"
        Me.RcvClkPolarity.valrevexGrpIndex = 1
        '
        'lblRcvClkPolarity
        '
        Me.lblRcvClkPolarity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvClkPolarity.Location = New System.Drawing.Point(7, 92)
        Me.lblRcvClkPolarity.Name = "lblRcvClkPolarity"
        Me.lblRcvClkPolarity.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvClkPolarity.TabIndex = 12
        Me.lblRcvClkPolarity.Text = "RCV Timing"
        Me.lblRcvClkPolarity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvClkPolarity.valrevexDpName = "RcvClkPolarity"
        Me.lblRcvClkPolarity.valrevexGrpIndex = 1
        '
        'XmtClkPolarity
        '
        Me.XmtClkPolarity.BackColor = System.Drawing.SystemColors.Window
        Me.XmtClkPolarity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtClkPolarity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtClkPolarity.ForeColor = System.Drawing.Color.Black
        Me.XmtClkPolarity.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtClkPolarity.ItemHeight = 13
        Me.XmtClkPolarity.Location = New System.Drawing.Point(134, 69)
        Me.XmtClkPolarity.MaxDropDownItems = 15
        Me.XmtClkPolarity.Name = "XmtClkPolarity"
        Me.XmtClkPolarity.Size = New System.Drawing.Size(112, 21)
        Me.XmtClkPolarity.TabIndex = 11
        Me.XmtClkPolarity.ValuesToDiscard = Nothing
        Me.XmtClkPolarity.ValuesToKeep = Nothing
        Me.XmtClkPolarity.valrevexDisableText = False
        Me.XmtClkPolarity.valrevexDpAdditionalValue = "0"
        Me.XmtClkPolarity.valrevexDpMax = 0
        Me.XmtClkPolarity.valrevexDpMin = 0
        Me.XmtClkPolarity.valrevexDpName = "XmtClkPolarity"
        Me.XmtClkPolarity.valrevexGrpIndex = 1
        '
        'lblXmtClkPolarity
        '
        Me.lblXmtClkPolarity.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtClkPolarity.Location = New System.Drawing.Point(7, 69)
        Me.lblXmtClkPolarity.Name = "lblXmtClkPolarity"
        Me.lblXmtClkPolarity.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtClkPolarity.TabIndex = 10
        Me.lblXmtClkPolarity.Text = "XMT Timing"
        Me.lblXmtClkPolarity.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtClkPolarity.valrevexDpName = "XmtClkPolarity"
        Me.lblXmtClkPolarity.valrevexGrpIndex = 1
        '
        'LinkMode
        '
        Me.LinkMode.BackColor = System.Drawing.SystemColors.Window
        Me.LinkMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LinkMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkMode.ForeColor = System.Drawing.Color.Black
        Me.LinkMode.FormatToType = valrevexComboBox.FormatType.None
        Me.LinkMode.ItemHeight = 13
        Me.LinkMode.Location = New System.Drawing.Point(134, 23)
        Me.LinkMode.MaxDropDownItems = 15
        Me.LinkMode.Name = "LinkMode"
        Me.LinkMode.Size = New System.Drawing.Size(112, 21)
        Me.LinkMode.TabIndex = 7
        Me.LinkMode.ValuesToDiscard = Nothing
        Me.LinkMode.ValuesToKeep = Nothing
        Me.LinkMode.valrevexDisableText = False
        Me.LinkMode.valrevexDpAdditionalValue = "-"
        Me.LinkMode.valrevexDpMax = 0
        Me.LinkMode.valrevexDpMin = 0
        Me.LinkMode.valrevexDpName = "LinkMode"
        Me.LinkMode.valrevexGrpIndex = 1
        '
        'lblLinkMode
        '
        Me.lblLinkMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkMode.Location = New System.Drawing.Point(7, 23)
        Me.lblLinkMode.Name = "lblLinkMode"
        Me.lblLinkMode.Size = New System.Drawing.Size(121, 21)
        Me.lblLinkMode.TabIndex = 6
        Me.lblLinkMode.Text = "Type"
        Me.lblLinkMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinkMode.valrevexDpName = "LinkMode"
        Me.lblLinkMode.valrevexGrpIndex = 1
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(7, 46)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(121, 21)
        Me.lblMode.TabIndex = 8
        Me.lblMode.Text = "Designation"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMode.valrevexDpName = "Mode"
        Me.lblMode.valrevexGrpIndex = 1
        '
        'grbPrbsTest
        '
        Me.grbPrbsTest.Controls.Add(Me.Loopback)
        Me.grbPrbsTest.Controls.Add(Me.lblLoopback)
        Me.grbPrbsTest.Controls.Add(Me.PrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.lblPrbsCount)
        Me.grbPrbsTest.Controls.Add(Me.AnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.lblAnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.GenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.PrbsReset)
        Me.grbPrbsTest.Controls.Add(Me.lblGenStatus)
        Me.grbPrbsTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPrbsTest.Location = New System.Drawing.Point(279, 24)
        Me.grbPrbsTest.Name = "grbPrbsTest"
        Me.grbPrbsTest.Size = New System.Drawing.Size(230, 144)
        Me.grbPrbsTest.TabIndex = 23
        Me.grbPrbsTest.TabStop = False
        Me.grbPrbsTest.Text = " Tests"
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback.ItemHeight = 13
        Me.Loopback.Location = New System.Drawing.Point(112, 19)
        Me.Loopback.MaxDropDownItems = 15
        Me.Loopback.Name = strLoopback
        Me.Loopback.Size = New System.Drawing.Size(112, 21)
        Me.Loopback.TabIndex = 46
        Me.Loopback.ValuesToDiscard = Nothing
        Me.Loopback.ValuesToKeep = Nothing
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = "0"
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = strLoopback
        Me.Loopback.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(7, 19)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(124, 21)
        Me.lblLoopback.TabIndex = 45
        Me.lblLoopback.Text = strLoopback
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = strLoopback
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'PrbsCount
        '
        Me.PrbsCount.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount.FormatToType = valrevexLabel.FormatType.Int
        Me.PrbsCount.Location = New System.Drawing.Point(112, 85)
        Me.PrbsCount.Name = "PrbsCount"
        Me.PrbsCount.Size = New System.Drawing.Size(112, 21)
        Me.PrbsCount.TabIndex = 29
        Me.PrbsCount.Text = "-"
        Me.PrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount.valrevexDisableBackColor = False
        Me.PrbsCount.valrevexDisableText = False
        Me.PrbsCount.valrevexDpName = "PrbsCount"
        Me.PrbsCount.valrevexGrpIndex = 1
        '
        'lblPrbsCount
        '
        Me.lblPrbsCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsCount.Location = New System.Drawing.Point(7, 85)
        Me.lblPrbsCount.Name = "lblPrbsCount"
        Me.lblPrbsCount.Size = New System.Drawing.Size(124, 22)
        Me.lblPrbsCount.TabIndex = 28
        Me.lblPrbsCount.Text = "Test Result"
        Me.lblPrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsCount.valrevexDpName = "PrbsCount"
        Me.lblPrbsCount.valrevexGrpIndex = 1
        '
        'AnalyzerMode
        '
        Me.AnalyzerMode.BackColor = System.Drawing.SystemColors.Window
        Me.AnalyzerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AnalyzerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMode.ForeColor = System.Drawing.Color.Black
        Me.AnalyzerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.AnalyzerMode.ItemHeight = 13
        Me.AnalyzerMode.Location = New System.Drawing.Point(112, 63)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(112, 21)
        Me.AnalyzerMode.TabIndex = 27
        Me.AnalyzerMode.ValuesToDiscard = Nothing
        Me.AnalyzerMode.ValuesToKeep = Nothing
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
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(7, 63)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(124, 22)
        Me.lblAnalyzerMode.TabIndex = 26
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "AnalyzerMode"
        Me.lblAnalyzerMode.valrevexGrpIndex = 1
        '
        'GenStatusEnabled
        '
        Me.GenStatusEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.GenStatusEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenStatusEnabled.ForeColor = System.Drawing.Color.Black
        Me.GenStatusEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.GenStatusEnabled.ItemHeight = 13
        Me.GenStatusEnabled.Location = New System.Drawing.Point(112, 41)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(112, 21)
        Me.GenStatusEnabled.TabIndex = 25
        Me.GenStatusEnabled.ValuesToDiscard = Nothing
        Me.GenStatusEnabled.ValuesToKeep = Nothing
        Me.GenStatusEnabled.valrevexDisableText = False
        Me.GenStatusEnabled.valrevexDpAdditionalValue = "0"
        Me.GenStatusEnabled.valrevexDpMax = 0
        Me.GenStatusEnabled.valrevexDpMin = 0
        Me.GenStatusEnabled.valrevexDpName = "GenStatus"
        Me.GenStatusEnabled.valrevexGrpIndex = 1
        '
        'PrbsReset
        '
        Me.PrbsReset.Appearance = System.Windows.Forms.Appearance.Button
        Me.PrbsReset.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsReset.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PrbsReset.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsReset.ForeColor = System.Drawing.Color.Black
        Me.PrbsReset.Location = New System.Drawing.Point(76, 114)
        Me.PrbsReset.Name = "PrbsReset"
        Me.PrbsReset.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.PrbsReset.Size = New System.Drawing.Size(95, 22)
        Me.PrbsReset.TabIndex = 30
        Me.PrbsReset.Text = "Reset Count"
        Me.PrbsReset.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsReset.UseVisualStyleBackColor = False
        Me.PrbsReset.valrevexAllowCheckedWhenDisabled = False
        Me.PrbsReset.valrevexDisableBackColor = True
        Me.PrbsReset.valrevexDisableText = False
        Me.PrbsReset.valrevexDpName = "PrbsReset"
        Me.PrbsReset.valrevexGrpIndex = 1
        '
        'lblGenStatus
        '
        Me.lblGenStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblGenStatus.Location = New System.Drawing.Point(7, 41)
        Me.lblGenStatus.Name = "lblGenStatus"
        Me.lblGenStatus.Size = New System.Drawing.Size(124, 22)
        Me.lblGenStatus.TabIndex = 24
        Me.lblGenStatus.Text = "PRBS Generator"
        Me.lblGenStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblGenStatus.valrevexDpName = "GenStatus"
        Me.lblGenStatus.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbUnitMonitor.Controls.Add(Me.ShelfClock)
        Me.grbUnitMonitor.Controls.Add(Me.lblShelfClock)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(279, 333)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(230, 67)
        Me.grbUnitMonitor.TabIndex = 41
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Unit Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.Int
        Me.UnitTemperature.Location = New System.Drawing.Point(112, 40)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(111, 21)
        Me.UnitTemperature.TabIndex = 45
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 40)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(124, 21)
        Me.lblUnitTemperature.TabIndex = 44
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
        Me.ShelfClock.FormatToType = valrevexLabel.FormatType.Int
        Me.ShelfClock.Location = New System.Drawing.Point(112, 17)
        Me.ShelfClock.Name = "ShelfClock"
        Me.ShelfClock.Size = New System.Drawing.Size(111, 21)
        Me.ShelfClock.TabIndex = 43
        Me.ShelfClock.Text = "-"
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
        Me.lblShelfClock.Size = New System.Drawing.Size(124, 21)
        Me.lblShelfClock.TabIndex = 42
        Me.lblShelfClock.Text = "Unit Status"
        Me.lblShelfClock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelfClock.valrevexDpName = "UnitStatus"
        Me.lblShelfClock.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Channel)
        Me.GroupBox1.Controls.Add(Me.lblChannel)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GroupBox1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.GroupBox1.Location = New System.Drawing.Point(13, 24)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(256, 56)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Channel Setup"
        '
        'grbCtrlLineMonitor
        '
        Me.grbCtrlLineMonitor.Controls.Add(Me.XmtCtrlStatus)
        Me.grbCtrlLineMonitor.Controls.Add(Me.RcvCtrlStatus)
        Me.grbCtrlLineMonitor.Controls.Add(Me.lblXmtCtrlStatus)
        Me.grbCtrlLineMonitor.Controls.Add(Me.lblRcvCtrlStatus)
        Me.grbCtrlLineMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCtrlLineMonitor.Location = New System.Drawing.Point(279, 257)
        Me.grbCtrlLineMonitor.Name = "grbCtrlLineMonitor"
        Me.grbCtrlLineMonitor.Size = New System.Drawing.Size(230, 68)
        Me.grbCtrlLineMonitor.TabIndex = 36
        Me.grbCtrlLineMonitor.TabStop = False
        Me.grbCtrlLineMonitor.Text = " Control Line Monitor"
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.RcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.Addressable)
        Me.grbBC96Setup.Controls.Add(Me.MyAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblMyAddress)
        Me.grbBC96Setup.Controls.Add(Me.FarAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblFarAddress)
        Me.grbBC96Setup.Controls.Add(Me.AIS)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvdAddress)
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(11, 83)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(258, 118)
        Me.grbBC96Setup.TabIndex = 47
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = "Circuit Address"
        '
        'RcvdAddress
        '
        Me.RcvdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvdAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvdAddress.Enabled = False
        Me.RcvdAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvdAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvdAddress.FormatToType = valrevexLabel.FormatType.Int
        Me.RcvdAddress.Location = New System.Drawing.Point(155, 88)
        Me.RcvdAddress.Name = "RcvdAddress"
        Me.RcvdAddress.Size = New System.Drawing.Size(92, 21)
        Me.RcvdAddress.TabIndex = 21
        Me.RcvdAddress.Text = "-"
        Me.RcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvdAddress.valrevexDisableBackColor = True
        Me.RcvdAddress.valrevexDisableText = True
        Me.RcvdAddress.valrevexDpName = "RcvAddress"
        Me.RcvdAddress.valrevexGrpIndex = 1
        '
        'Addressable
        '
        Me.Addressable.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable.Enabled = False
        Me.Addressable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable.ForeColor = System.Drawing.Color.Black
        Me.Addressable.Location = New System.Drawing.Point(8, 16)
        Me.Addressable.Name = "Addressable"
        Me.Addressable.Size = New System.Drawing.Size(161, 21)
        Me.Addressable.TabIndex = 24
        Me.Addressable.Text = "Enable Circuit Address"
        Me.Addressable.UseVisualStyleBackColor = False
        Me.Addressable.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable.valrevexDisableBackColor = False
        Me.Addressable.valrevexDisableText = False
        Me.Addressable.valrevexDpName = "Addressable"
        Me.Addressable.valrevexGrpIndex = 1
        '
        'MyAddress
        '
        Me.MyAddress.BackColor = System.Drawing.SystemColors.Control
        Me.MyAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.MyAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyAddress.Location = New System.Drawing.Point(155, 40)
        Me.MyAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MyAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MyAddress.Name = "MyAddress"
        Me.MyAddress.ReadOnly = True
        Me.MyAddress.Size = New System.Drawing.Size(92, 21)
        Me.MyAddress.TabIndex = 17
        Me.MyAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyAddress.valrevexDisableText = True
        Me.MyAddress.valrevexDpMax = 4095
        Me.MyAddress.valrevexDpMin = 1
        Me.MyAddress.valrevexDpName = "XmtAddress"
        Me.MyAddress.valrevexGrpIndex = 1
        '
        'lblMyAddress
        '
        Me.lblMyAddress.Enabled = False
        Me.lblMyAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyAddress.Location = New System.Drawing.Point(7, 40)
        Me.lblMyAddress.Name = "lblMyAddress"
        Me.lblMyAddress.Size = New System.Drawing.Size(202, 21)
        Me.lblMyAddress.TabIndex = 16
        Me.lblMyAddress.Text = "Transmit Address"
        Me.lblMyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyAddress.valrevexDpName = "XmtAddress"
        Me.lblMyAddress.valrevexGrpIndex = 1
        '
        'FarAddress
        '
        Me.FarAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarAddress.Location = New System.Drawing.Point(155, 64)
        Me.FarAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarAddress.Name = "FarAddress"
        Me.FarAddress.ReadOnly = True
        Me.FarAddress.Size = New System.Drawing.Size(92, 21)
        Me.FarAddress.TabIndex = 19
        Me.FarAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarAddress.valrevexDisableText = True
        Me.FarAddress.valrevexDpMax = 4095
        Me.FarAddress.valrevexDpMin = 1
        Me.FarAddress.valrevexDpName = "ExpAddress"
        Me.FarAddress.valrevexGrpIndex = 1
        '
        'lblFarAddress
        '
        Me.lblFarAddress.Enabled = False
        Me.lblFarAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 64)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(210, 21)
        Me.lblFarAddress.TabIndex = 18
        Me.lblFarAddress.Text = "Expected Address"
        Me.lblFarAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarAddress.valrevexDpName = "ExpAddress"
        Me.lblFarAddress.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.Int
        Me.AIS.Location = New System.Drawing.Point(155, 88)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(92, 21)
        Me.AIS.TabIndex = 23
        Me.AIS.Text = "-"
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = True
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'lblRcvdAddress
        '
        Me.lblRcvdAddress.Enabled = False
        Me.lblRcvdAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvdAddress.Location = New System.Drawing.Point(8, 88)
        Me.lblRcvdAddress.Name = "lblRcvdAddress"
        Me.lblRcvdAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvdAddress.TabIndex = 20
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "RcvAddress"
        Me.lblRcvdAddress.valrevexGrpIndex = 1
        '
        'HS
        '
        Me.Controls.Add(Me.grbBC96Setup)
        Me.Controls.Add(Me.grbCtrlLineMonitor)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbDataSetup)
        Me.Controls.Add(Me.grbAddress)
        Me.Controls.Add(Me.grbDataMonitor)
        Me.Controls.Add(Me.grbPrbsTest)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "HS"
        Me.Size = New System.Drawing.Size(534, 462)
        Me.Controls.SetChildIndex(Me.grbPrbsTest, 0)
        Me.Controls.SetChildIndex(Me.grbDataMonitor, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbDataSetup, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.grbCtrlLineMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbBC96Setup, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDataMonitor.ResumeLayout(False)
        Me.grbDataSetup.ResumeLayout(False)
        Me.grbPrbsTest.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbCtrlLineMonitor.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
