Imports System.ComponentModel

Partial Class _4WVF08
    Inherits UnitBaseControl

    Private components As System.ComponentModel.IContainer

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents grbSignalMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt

    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader

    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents grbCircuitAddress1 As System.Windows.Forms.GroupBox
    Friend WithEvents Addressable1 As valrevexCheckBox
    Friend WithEvents XmtAddress1 As valrevexSpinBoxInt
    Friend WithEvents lblXmtAddress1 As valrevexHeader
    Friend WithEvents RcvAddress1 As valrevexLabel
    Friend WithEvents ExpAddress1 As valrevexSpinBoxInt
    Friend WithEvents lblExpAddress1 As valrevexHeader
    Friend WithEvents lblRcvAddress1 As valrevexHeader
    Friend WithEvents grbVFSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents RcvLevel1 As valrevexSpinBoxDec
    Friend WithEvents XmtLevel1 As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel1 As valrevexHeader
    Friend WithEvents lblXmtLevel1 As valrevexHeader
    Friend WithEvents grbSignallingMonitor1 As System.Windows.Forms.GroupBox
    Friend WithEvents E_Status1 As valrevexLabel
    Friend WithEvents M_Status1 As valrevexLabel
    Friend WithEvents lblM_Status1 As valrevexHeader
    Friend WithEvents lblE_Status1 As valrevexHeader
    Friend WithEvents grbSignalSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents OffHookPattern1 As valrevexComboBox
    Friend WithEvents lblOffHookPattern1 As valrevexHeader
    Friend WithEvents OnHookPattern1 As valrevexComboBox
    Friend WithEvents lblOnHookPattern1 As valrevexHeader
    Friend WithEvents SignallingType1 As valrevexComboBox
    Friend WithEvents lblSignallingType1 As valrevexHeader
    Friend WithEvents grbChannelSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents PCMcode1 As valrevexComboBox
    Friend WithEvents lblPCMcode1 As valrevexHeader
    Friend WithEvents Channel1 As valrevexComboBox
    Friend WithEvents lblChannel1 As valrevexHeader
    Friend WithEvents grbTestSetup1 As System.Windows.Forms.GroupBox
    Friend WithEvents cb1kHz0dBmTone1 As valrevexComboBox
    Friend WithEvents lbl1kHz0dBmTone1 As valrevexHeader
    Friend WithEvents Loopback1 As valrevexComboBox
    Friend WithEvents lblLoopback1 As valrevexHeader
    Friend WithEvents XmtSigTestMode1 As valrevexComboBox
    Friend WithEvents lblXmtSigTestMode1 As valrevexHeader
    Friend WithEvents RcvSigTestMode1 As valrevexComboBox
    Friend WithEvents lblRcvSigTestMode1 As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents tabMain As System.Windows.Forms.TabPage
    Friend WithEvents tabFirmware As System.Windows.Forms.TabPage
    Friend WithEvents grbFirmware As System.Windows.Forms.GroupBox
    Friend WithEvents grbPackage2 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage2 As valrevexCheckBox
    Friend WithEvents Reboot2 As valrevexCheckBox
    Friend WithEvents Package2Status As valrevexLabel
    Friend WithEvents lblPackage2Status As valrevexHeader
    Friend WithEvents Package2Version As valrevexLabel
    Friend WithEvents lblPackage2Version As valrevexHeader
    Friend WithEvents grbPackage1 As System.Windows.Forms.GroupBox
    Friend WithEvents BootPackage1 As valrevexCheckBox
    Friend WithEvents Reboot1 As valrevexCheckBox
    Friend WithEvents Package1Status As valrevexLabel
    Friend WithEvents lblPackage1Status As valrevexHeader
    Friend WithEvents Package1Version As valrevexLabel
    Friend WithEvents lblPackage1Version As valrevexHeader
    Friend WithEvents UnitStatus As valrevexLabel
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.grbSignalMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New valrevexLabel()
        Me.lblUnitStatus = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbCircuitAddress1 = New System.Windows.Forms.GroupBox()
        Me.Addressable1 = New valrevexCheckBox()
        Me.XmtAddress1 = New valrevexSpinBoxInt()
        Me.lblXmtAddress1 = New valrevexHeader()
        Me.RcvAddress1 = New valrevexLabel()
        Me.ExpAddress1 = New valrevexSpinBoxInt()
        Me.lblExpAddress1 = New valrevexHeader()
        Me.lblRcvAddress1 = New valrevexHeader()
        Me.grbVFSetup1 = New System.Windows.Forms.GroupBox()
        Me.RcvLevel1 = New valrevexSpinBoxDec()
        Me.XmtLevel1 = New valrevexSpinBoxDec()
        Me.lblRcvLevel1 = New valrevexHeader()
        Me.lblXmtLevel1 = New valrevexHeader()
        Me.grbSignallingMonitor1 = New System.Windows.Forms.GroupBox()
        Me.E_Status1 = New valrevexLabel()
        Me.M_Status1 = New valrevexLabel()
        Me.lblM_Status1 = New valrevexHeader()
        Me.lblE_Status1 = New valrevexHeader()
        Me.grbSignalSetup1 = New System.Windows.Forms.GroupBox()
        Me.OffHookPattern1 = New valrevexComboBox()
        Me.lblOffHookPattern1 = New valrevexHeader()
        Me.OnHookPattern1 = New valrevexComboBox()
        Me.lblOnHookPattern1 = New valrevexHeader()
        Me.SignallingType1 = New valrevexComboBox()
        Me.lblSignallingType1 = New valrevexHeader()
        Me.grbChannelSetup1 = New System.Windows.Forms.GroupBox()
        Me.PCMcode1 = New valrevexComboBox()
        Me.lblPCMcode1 = New valrevexHeader()
        Me.Channel1 = New valrevexComboBox()
        Me.lblChannel1 = New valrevexHeader()
        Me.grbTestSetup1 = New System.Windows.Forms.GroupBox()
        Me.cb1kHz0dBmTone1 = New valrevexComboBox()
        Me.lbl1kHz0dBmTone1 = New valrevexHeader()
        Me.Loopback1 = New valrevexComboBox()
        Me.lblLoopback1 = New valrevexHeader()
        Me.XmtSigTestMode1 = New valrevexComboBox()
        Me.lblXmtSigTestMode1 = New valrevexHeader()
        Me.RcvSigTestMode1 = New valrevexComboBox()
        Me.lblRcvSigTestMode1 = New valrevexHeader()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.tabMain = New System.Windows.Forms.TabPage()
        Me.tabFirmware = New System.Windows.Forms.TabPage()
        Me.grbFirmware = New System.Windows.Forms.GroupBox()
        Me.grbPackage2 = New System.Windows.Forms.GroupBox()
        Me.BootPackage2 = New valrevexCheckBox()
        Me.Reboot2 = New valrevexCheckBox()
        Me.Package2Status = New valrevexLabel()
        Me.lblPackage2Status = New valrevexHeader()
        Me.Package2Version = New valrevexLabel()
        Me.lblPackage2Version = New valrevexHeader()
        Me.grbPackage1 = New System.Windows.Forms.GroupBox()
        Me.BootPackage1 = New valrevexCheckBox()
        Me.Reboot1 = New valrevexCheckBox()
        Me.Package1Status = New valrevexLabel()
        Me.lblPackage1Status = New valrevexHeader()
        Me.Package1Version = New valrevexLabel()
        Me.lblPackage1Version = New valrevexHeader()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSignalMonitor.SuspendLayout()
        Me.grbCircuitAddress1.SuspendLayout()
        CType(Me.XmtAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ExpAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbVFSetup1.SuspendLayout()
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbSignallingMonitor1.SuspendLayout()
        Me.grbSignalSetup1.SuspendLayout()
        Me.grbChannelSetup1.SuspendLayout()
        Me.grbTestSetup1.SuspendLayout()
        Me.MainTabControl.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.tabFirmware.SuspendLayout()
        Me.grbFirmware.SuspendLayout()
        Me.grbPackage2.SuspendLayout()
        Me.grbPackage1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(481, 24)
        Me.lblUnitName.Text = "4WVF (86444-08)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Location = New System.Drawing.Point(0, 429)
        Me.lblHelp.Size = New System.Drawing.Size(481, 60)
        Me.lblHelp.TabIndex = 126
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.Slot)
        Me.grbAddress.Controls.Add(Me.Shelf)
        Me.grbAddress.Controls.Add(Me.Rack)
        Me.grbAddress.Controls.Add(Me.lblSlot)
        Me.grbAddress.Controls.Add(Me.lblShelf)
        Me.grbAddress.Controls.Add(Me.lblRack)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(1, 313)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(225, 52)
        Me.grbAddress.TabIndex = 114
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(182, 24)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(38, 21)
        Me.Slot.TabIndex = 120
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
        Me.Shelf.Location = New System.Drawing.Point(110, 24)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(38, 21)
        Me.Shelf.TabIndex = 118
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
        Me.Rack.Location = New System.Drawing.Point(35, 24)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(38, 21)
        Me.Rack.TabIndex = 116
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(156, 24)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(56, 21)
        Me.lblSlot.TabIndex = 119
        Me.lblSlot.Text = "Slot "
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(77, 24)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(48, 21)
        Me.lblShelf.TabIndex = 117
        Me.lblShelf.Text = "Shelf "
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(4, 24)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(48, 21)
        Me.lblRack.TabIndex = 115
        Me.lblRack.Text = "Rack "
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'grbSignalMonitor
        '
        Me.grbSignalMonitor.Controls.Add(Me.UnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbSignalMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbSignalMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbSignalMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalMonitor.Location = New System.Drawing.Point(232, 302)
        Me.grbSignalMonitor.Name = "grbSignalMonitor"
        Me.grbSignalMonitor.Size = New System.Drawing.Size(236, 64)
        Me.grbSignalMonitor.TabIndex = 121
        Me.grbSignalMonitor.TabStop = False
        Me.grbSignalMonitor.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(124, 14)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(106, 21)
        Me.UnitStatus.TabIndex = 123
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitStatus.Location = New System.Drawing.Point(7, 14)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitStatus.TabIndex = 122
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(124, 38)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(106, 21)
        Me.UnitTemperature.TabIndex = 125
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
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 38)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(127, 21)
        Me.lblUnitTemperature.TabIndex = 124
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbCircuitAddress1
        '
        Me.grbCircuitAddress1.Controls.Add(Me.Addressable1)
        Me.grbCircuitAddress1.Controls.Add(Me.XmtAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblXmtAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.RcvAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.ExpAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblExpAddress1)
        Me.grbCircuitAddress1.Controls.Add(Me.lblRcvAddress1)
        Me.grbCircuitAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbCircuitAddress1.Location = New System.Drawing.Point(3, 173)
        Me.grbCircuitAddress1.Name = "grbCircuitAddress1"
        Me.grbCircuitAddress1.Size = New System.Drawing.Size(223, 125)
        Me.grbCircuitAddress1.TabIndex = 132
        Me.grbCircuitAddress1.TabStop = False
        Me.grbCircuitAddress1.Text = " Circuit Address"
        '
        'Addressable1
        '
        Me.Addressable1.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable1.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable1.Checked = True
        Me.Addressable1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Addressable1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable1.ForeColor = System.Drawing.Color.Black
        Me.Addressable1.Location = New System.Drawing.Point(8, 19)
        Me.Addressable1.Name = "Addressable1"
        Me.Addressable1.Size = New System.Drawing.Size(154, 21)
        Me.Addressable1.TabIndex = 26
        Me.Addressable1.Text = "Enable Circuit Address"
        Me.Addressable1.UseVisualStyleBackColor = False
        Me.Addressable1.valrevexAllowCheckedWhenDisabled = False
        Me.Addressable1.valrevexDisableBackColor = False
        Me.Addressable1.valrevexDisableText = False
        Me.Addressable1.valrevexDpName = "Addressable"
        Me.Addressable1.valrevexGrpIndex = 1
        '
        'XmtAddress1
        '
        Me.XmtAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtAddress1.ForeColor = System.Drawing.SystemColors.Control
        Me.XmtAddress1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.XmtAddress1.Location = New System.Drawing.Point(134, 43)
        Me.XmtAddress1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtAddress1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtAddress1.Name = "XmtAddress1"
        Me.XmtAddress1.ReadOnly = True
        Me.XmtAddress1.Size = New System.Drawing.Size(80, 21)
        Me.XmtAddress1.TabIndex = 7
        Me.XmtAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtAddress1.valrevexDisableText = True
        Me.XmtAddress1.valrevexDpMax = 4095
        Me.XmtAddress1.valrevexDpMin = 1
        Me.XmtAddress1.valrevexDpName = "XmtAddress"
        Me.XmtAddress1.valrevexGrpIndex = 1
        '
        'lblXmtAddress1
        '
        Me.lblXmtAddress1.Enabled = False
        Me.lblXmtAddress1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtAddress1.Location = New System.Drawing.Point(8, 43)
        Me.lblXmtAddress1.Name = "lblXmtAddress1"
        Me.lblXmtAddress1.Size = New System.Drawing.Size(185, 21)
        Me.lblXmtAddress1.TabIndex = 6
        Me.lblXmtAddress1.Text = "Transmit Address"
        Me.lblXmtAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtAddress1.valrevexDpName = "XmtAddress"
        Me.lblXmtAddress1.valrevexGrpIndex = 1
        '
        'RcvAddress1
        '
        Me.RcvAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvAddress1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvAddress1.ForeColor = System.Drawing.Color.Black
        Me.RcvAddress1.FormatToType = valrevexLabel.FormatType.None
        Me.RcvAddress1.Location = New System.Drawing.Point(134, 91)
        Me.RcvAddress1.Name = "RcvAddress1"
        Me.RcvAddress1.Size = New System.Drawing.Size(80, 21)
        Me.RcvAddress1.TabIndex = 11
        Me.RcvAddress1.Text = "-"
        Me.RcvAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvAddress1.valrevexDisableBackColor = True
        Me.RcvAddress1.valrevexDisableText = True
        Me.RcvAddress1.valrevexDpName = "RcvAddress"
        Me.RcvAddress1.valrevexGrpIndex = 1
        '
        'ExpAddress1
        '
        Me.ExpAddress1.BackColor = System.Drawing.SystemColors.Control
        Me.ExpAddress1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ExpAddress1.ForeColor = System.Drawing.SystemColors.Control
        Me.ExpAddress1.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.ExpAddress1.Location = New System.Drawing.Point(134, 67)
        Me.ExpAddress1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ExpAddress1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ExpAddress1.Name = "ExpAddress1"
        Me.ExpAddress1.ReadOnly = True
        Me.ExpAddress1.Size = New System.Drawing.Size(80, 21)
        Me.ExpAddress1.TabIndex = 9
        Me.ExpAddress1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ExpAddress1.valrevexDisableText = True
        Me.ExpAddress1.valrevexDpMax = 4095
        Me.ExpAddress1.valrevexDpMin = 1
        Me.ExpAddress1.valrevexDpName = "ExpAddress"
        Me.ExpAddress1.valrevexGrpIndex = 1
        '
        'lblExpAddress1
        '
        Me.lblExpAddress1.Enabled = False
        Me.lblExpAddress1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpAddress1.Location = New System.Drawing.Point(8, 67)
        Me.lblExpAddress1.Name = "lblExpAddress1"
        Me.lblExpAddress1.Size = New System.Drawing.Size(185, 21)
        Me.lblExpAddress1.TabIndex = 8
        Me.lblExpAddress1.Text = "Expected Address"
        Me.lblExpAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpAddress1.valrevexDpName = "ExpAddress"
        Me.lblExpAddress1.valrevexGrpIndex = 1
        '
        'lblRcvAddress1
        '
        Me.lblRcvAddress1.Enabled = False
        Me.lblRcvAddress1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvAddress1.Location = New System.Drawing.Point(8, 91)
        Me.lblRcvAddress1.Name = "lblRcvAddress1"
        Me.lblRcvAddress1.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvAddress1.TabIndex = 10
        Me.lblRcvAddress1.Text = "Received Address"
        Me.lblRcvAddress1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvAddress1.valrevexDpName = "RcvAddress"
        Me.lblRcvAddress1.valrevexGrpIndex = 1
        '
        'grbVFSetup1
        '
        Me.grbVFSetup1.Controls.Add(Me.RcvLevel1)
        Me.grbVFSetup1.Controls.Add(Me.XmtLevel1)
        Me.grbVFSetup1.Controls.Add(Me.lblRcvLevel1)
        Me.grbVFSetup1.Controls.Add(Me.lblXmtLevel1)
        Me.grbVFSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup1.Location = New System.Drawing.Point(3, 86)
        Me.grbVFSetup1.Name = "grbVFSetup1"
        Me.grbVFSetup1.Size = New System.Drawing.Size(223, 77)
        Me.grbVFSetup1.TabIndex = 129
        Me.grbVFSetup1.TabStop = False
        Me.grbVFSetup1.Text = " VF Setup "
        '
        'RcvLevel1
        '
        Me.RcvLevel1.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel1.DecimalPlaces = 1
        Me.RcvLevel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel1.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel1.Location = New System.Drawing.Point(142, 42)
        Me.RcvLevel1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel1.Name = "RcvLevel1"
        Me.RcvLevel1.Size = New System.Drawing.Size(74, 21)
        Me.RcvLevel1.TabIndex = 16
        Me.RcvLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel1.valrevexDisableText = False
        Me.RcvLevel1.valrevexDpMax = 13
        Me.RcvLevel1.valrevexDpMin = -11
        Me.RcvLevel1.valrevexDpName = "RcvLevel"
        Me.RcvLevel1.valrevexGrpIndex = 1
        '
        'XmtLevel1
        '
        Me.XmtLevel1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel1.DecimalPlaces = 1
        Me.XmtLevel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel1.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel1.Location = New System.Drawing.Point(142, 18)
        Me.XmtLevel1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel1.Name = "XmtLevel1"
        Me.XmtLevel1.Size = New System.Drawing.Size(74, 21)
        Me.XmtLevel1.TabIndex = 14
        Me.XmtLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel1.valrevexDisableText = False
        Me.XmtLevel1.valrevexDpMax = 6.5!
        Me.XmtLevel1.valrevexDpMin = -17.5!
        Me.XmtLevel1.valrevexDpName = "XmtLevel"
        Me.XmtLevel1.valrevexGrpIndex = 1
        '
        'lblRcvLevel1
        '
        Me.lblRcvLevel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvLevel1.Location = New System.Drawing.Point(7, 42)
        Me.lblRcvLevel1.Name = "lblRcvLevel1"
        Me.lblRcvLevel1.Size = New System.Drawing.Size(152, 21)
        Me.lblRcvLevel1.TabIndex = 15
        Me.lblRcvLevel1.Text = "Receive Level [dBm]"
        Me.lblRcvLevel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel1.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel1.valrevexGrpIndex = 1
        '
        'lblXmtLevel1
        '
        Me.lblXmtLevel1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtLevel1.Location = New System.Drawing.Point(7, 18)
        Me.lblXmtLevel1.Name = "lblXmtLevel1"
        Me.lblXmtLevel1.Size = New System.Drawing.Size(152, 21)
        Me.lblXmtLevel1.TabIndex = 13
        Me.lblXmtLevel1.Text = "Transmit Level [dBm]"
        Me.lblXmtLevel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel1.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel1.valrevexGrpIndex = 1
        '
        'grbSignallingMonitor1
        '
        Me.grbSignallingMonitor1.Controls.Add(Me.E_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.M_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.lblM_Status1)
        Me.grbSignallingMonitor1.Controls.Add(Me.lblE_Status1)
        Me.grbSignallingMonitor1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignallingMonitor1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor1.Location = New System.Drawing.Point(232, 226)
        Me.grbSignallingMonitor1.Name = "grbSignallingMonitor1"
        Me.grbSignallingMonitor1.Size = New System.Drawing.Size(236, 72)
        Me.grbSignallingMonitor1.TabIndex = 131
        Me.grbSignallingMonitor1.TabStop = False
        Me.grbSignallingMonitor1.Text = " Signaling Monitor"
        '
        'E_Status1
        '
        Me.E_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status1.ForeColor = System.Drawing.Color.Black
        Me.E_Status1.FormatToType = valrevexLabel.FormatType.None
        Me.E_Status1.Location = New System.Drawing.Point(124, 17)
        Me.E_Status1.Name = "E_Status1"
        Me.E_Status1.Size = New System.Drawing.Size(106, 21)
        Me.E_Status1.TabIndex = 57
        Me.E_Status1.Text = "-"
        Me.E_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status1.valrevexDisableBackColor = False
        Me.E_Status1.valrevexDisableText = True
        Me.E_Status1.valrevexDpName = "E_Status"
        Me.E_Status1.valrevexGrpIndex = 1
        '
        'M_Status1
        '
        Me.M_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status1.ForeColor = System.Drawing.Color.Black
        Me.M_Status1.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status1.Location = New System.Drawing.Point(124, 41)
        Me.M_Status1.Name = "M_Status1"
        Me.M_Status1.Size = New System.Drawing.Size(106, 21)
        Me.M_Status1.TabIndex = 59
        Me.M_Status1.Text = "-"
        Me.M_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status1.valrevexDisableBackColor = False
        Me.M_Status1.valrevexDisableText = True
        Me.M_Status1.valrevexDpName = "M_Status"
        Me.M_Status1.valrevexGrpIndex = 1
        '
        'lblM_Status1
        '
        Me.lblM_Status1.Enabled = False
        Me.lblM_Status1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status1.Location = New System.Drawing.Point(9, 42)
        Me.lblM_Status1.Name = "lblM_Status1"
        Me.lblM_Status1.Size = New System.Drawing.Size(137, 21)
        Me.lblM_Status1.TabIndex = 58
        Me.lblM_Status1.Text = "M Lead"
        Me.lblM_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status1.valrevexDpName = "M_Status"
        Me.lblM_Status1.valrevexGrpIndex = 1
        '
        'lblE_Status1
        '
        Me.lblE_Status1.Enabled = False
        Me.lblE_Status1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status1.Location = New System.Drawing.Point(9, 18)
        Me.lblE_Status1.Name = "lblE_Status1"
        Me.lblE_Status1.Size = New System.Drawing.Size(137, 21)
        Me.lblE_Status1.TabIndex = 56
        Me.lblE_Status1.Text = "E Lead"
        Me.lblE_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status1.valrevexDpName = "E_Status"
        Me.lblE_Status1.valrevexGrpIndex = 1
        '
        'grbSignalSetup1
        '
        Me.grbSignalSetup1.Controls.Add(Me.OffHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.lblOffHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.OnHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.lblOnHookPattern1)
        Me.grbSignalSetup1.Controls.Add(Me.SignallingType1)
        Me.grbSignalSetup1.Controls.Add(Me.lblSignallingType1)
        Me.grbSignalSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSignalSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignalSetup1.Location = New System.Drawing.Point(232, 5)
        Me.grbSignalSetup1.Name = "grbSignalSetup1"
        Me.grbSignalSetup1.Size = New System.Drawing.Size(236, 92)
        Me.grbSignalSetup1.TabIndex = 128
        Me.grbSignalSetup1.TabStop = False
        Me.grbSignalSetup1.Text = " Signaling Setup "
        '
        'OffHookPattern1
        '
        Me.OffHookPattern1.BackColor = System.Drawing.SystemColors.Control
        Me.OffHookPattern1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OffHookPattern1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OffHookPattern1.ForeColor = System.Drawing.Color.Black
        Me.OffHookPattern1.FormatToType = valrevexComboBox.FormatType.None
        Me.OffHookPattern1.Location = New System.Drawing.Point(124, 63)
        Me.OffHookPattern1.MaxDropDownItems = 5
        Me.OffHookPattern1.Name = "OffHookPattern1"
        Me.OffHookPattern1.Size = New System.Drawing.Size(106, 21)
        Me.OffHookPattern1.TabIndex = 21
        Me.OffHookPattern1.Text = "-"
        Me.OffHookPattern1.ValuesToDiscard = Nothing
        Me.OffHookPattern1.ValuesToKeep = Nothing
        Me.OffHookPattern1.valrevexDisableText = True
        Me.OffHookPattern1.valrevexDpAdditionalValue = Nothing
        Me.OffHookPattern1.valrevexDpMax = 0
        Me.OffHookPattern1.valrevexDpMin = 0
        Me.OffHookPattern1.valrevexDpName = "OffHookPattern"
        Me.OffHookPattern1.valrevexGrpIndex = 1
        '
        'lblOffHookPattern1
        '
        Me.lblOffHookPattern1.Enabled = False
        Me.lblOffHookPattern1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOffHookPattern1.Location = New System.Drawing.Point(7, 63)
        Me.lblOffHookPattern1.Name = "lblOffHookPattern1"
        Me.lblOffHookPattern1.Size = New System.Drawing.Size(157, 21)
        Me.lblOffHookPattern1.TabIndex = 20
        Me.lblOffHookPattern1.Text = "Off-Hook Pattern"
        Me.lblOffHookPattern1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOffHookPattern1.valrevexDpName = "OffHookPattern"
        Me.lblOffHookPattern1.valrevexGrpIndex = 1
        '
        'OnHookPattern1
        '
        Me.OnHookPattern1.BackColor = System.Drawing.SystemColors.Control
        Me.OnHookPattern1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OnHookPattern1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OnHookPattern1.ForeColor = System.Drawing.Color.Black
        Me.OnHookPattern1.FormatToType = valrevexComboBox.FormatType.None
        Me.OnHookPattern1.Location = New System.Drawing.Point(124, 41)
        Me.OnHookPattern1.MaxDropDownItems = 5
        Me.OnHookPattern1.Name = "OnHookPattern1"
        Me.OnHookPattern1.Size = New System.Drawing.Size(106, 21)
        Me.OnHookPattern1.TabIndex = 19
        Me.OnHookPattern1.Text = "-"
        Me.OnHookPattern1.ValuesToDiscard = Nothing
        Me.OnHookPattern1.ValuesToKeep = Nothing
        Me.OnHookPattern1.valrevexDisableText = True
        Me.OnHookPattern1.valrevexDpAdditionalValue = Nothing
        Me.OnHookPattern1.valrevexDpMax = 0
        Me.OnHookPattern1.valrevexDpMin = 0
        Me.OnHookPattern1.valrevexDpName = "OnHookPattern"
        Me.OnHookPattern1.valrevexGrpIndex = 1
        '
        'lblOnHookPattern1
        '
        Me.lblOnHookPattern1.Enabled = False
        Me.lblOnHookPattern1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblOnHookPattern1.Location = New System.Drawing.Point(7, 41)
        Me.lblOnHookPattern1.Name = "lblOnHookPattern1"
        Me.lblOnHookPattern1.Size = New System.Drawing.Size(157, 21)
        Me.lblOnHookPattern1.TabIndex = 18
        Me.lblOnHookPattern1.Text = "On-Hook Pattern"
        Me.lblOnHookPattern1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOnHookPattern1.valrevexDpName = "OnHookPattern"
        Me.lblOnHookPattern1.valrevexGrpIndex = 1
        '
        'SignallingType1
        '
        Me.SignallingType1.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingType1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingType1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingType1.ForeColor = System.Drawing.Color.Black
        Me.SignallingType1.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingType1.Location = New System.Drawing.Point(124, 19)
        Me.SignallingType1.MaxDropDownItems = 5
        Me.SignallingType1.Name = "SignallingType1"
        Me.SignallingType1.Size = New System.Drawing.Size(106, 21)
        Me.SignallingType1.TabIndex = 9
        Me.SignallingType1.ValuesToDiscard = Nothing
        Me.SignallingType1.ValuesToKeep = Nothing
        Me.SignallingType1.valrevexDisableText = False
        Me.SignallingType1.valrevexDpAdditionalValue = Nothing
        Me.SignallingType1.valrevexDpMax = 0
        Me.SignallingType1.valrevexDpMin = 0
        Me.SignallingType1.valrevexDpName = "SignallingType"
        Me.SignallingType1.valrevexGrpIndex = 1
        '
        'lblSignallingType1
        '
        Me.lblSignallingType1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblSignallingType1.Location = New System.Drawing.Point(7, 19)
        Me.lblSignallingType1.Name = "lblSignallingType1"
        Me.lblSignallingType1.Size = New System.Drawing.Size(157, 21)
        Me.lblSignallingType1.TabIndex = 8
        Me.lblSignallingType1.Text = "Signaling Type"
        Me.lblSignallingType1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType1.valrevexDpName = "SignallingType"
        Me.lblSignallingType1.valrevexGrpIndex = 1
        '
        'grbChannelSetup1
        '
        Me.grbChannelSetup1.Controls.Add(Me.PCMcode1)
        Me.grbChannelSetup1.Controls.Add(Me.lblPCMcode1)
        Me.grbChannelSetup1.Controls.Add(Me.Channel1)
        Me.grbChannelSetup1.Controls.Add(Me.lblChannel1)
        Me.grbChannelSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup1.Location = New System.Drawing.Point(3, 5)
        Me.grbChannelSetup1.Name = "grbChannelSetup1"
        Me.grbChannelSetup1.Size = New System.Drawing.Size(223, 72)
        Me.grbChannelSetup1.TabIndex = 127
        Me.grbChannelSetup1.TabStop = False
        Me.grbChannelSetup1.Text = " Channel Setup "
        '
        'PCMcode1
        '
        Me.PCMcode1.BackColor = System.Drawing.SystemColors.Window
        Me.PCMcode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PCMcode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PCMcode1.ForeColor = System.Drawing.Color.Black
        Me.PCMcode1.FormatToType = valrevexComboBox.FormatType.None
        Me.PCMcode1.Location = New System.Drawing.Point(118, 43)
        Me.PCMcode1.MaxDropDownItems = 5
        Me.PCMcode1.Name = "PCMcode1"
        Me.PCMcode1.Size = New System.Drawing.Size(98, 21)
        Me.PCMcode1.TabIndex = 6
        Me.PCMcode1.ValuesToDiscard = Nothing
        Me.PCMcode1.ValuesToKeep = Nothing
        Me.PCMcode1.valrevexDisableText = False
        Me.PCMcode1.valrevexDpAdditionalValue = Nothing
        Me.PCMcode1.valrevexDpMax = 0
        Me.PCMcode1.valrevexDpMin = 0
        Me.PCMcode1.valrevexDpName = "PCMcode"
        Me.PCMcode1.valrevexGrpIndex = 1
        '
        'lblPCMcode1
        '
        Me.lblPCMcode1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPCMcode1.Location = New System.Drawing.Point(7, 43)
        Me.lblPCMcode1.Name = "lblPCMcode1"
        Me.lblPCMcode1.Size = New System.Drawing.Size(160, 21)
        Me.lblPCMcode1.TabIndex = 5
        Me.lblPCMcode1.Text = "PCM Companding"
        Me.lblPCMcode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPCMcode1.valrevexDpName = "PCMcode"
        Me.lblPCMcode1.valrevexGrpIndex = 1
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Window
        Me.Channel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Black
        Me.Channel1.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel1.Location = New System.Drawing.Point(118, 19)
        Me.Channel1.MaxDropDownItems = 26
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(98, 21)
        Me.Channel1.TabIndex = 4
        Me.Channel1.ValuesToDiscard = Nothing
        Me.Channel1.ValuesToKeep = Nothing
        Me.Channel1.valrevexDisableText = False
        Me.Channel1.valrevexDpAdditionalValue = "-"
        Me.Channel1.valrevexDpFillType = 1
        Me.Channel1.valrevexDpMax = 24
        Me.Channel1.valrevexDpMin = 1
        Me.Channel1.valrevexDpName = "Channel"
        Me.Channel1.valrevexGrpIndex = 1
        '
        'lblChannel1
        '
        Me.lblChannel1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel1.Location = New System.Drawing.Point(7, 19)
        Me.lblChannel1.Name = "lblChannel1"
        Me.lblChannel1.Size = New System.Drawing.Size(160, 21)
        Me.lblChannel1.TabIndex = 3
        Me.lblChannel1.Text = "Channel "
        Me.lblChannel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel1.valrevexDpName = "Channel"
        Me.lblChannel1.valrevexGrpIndex = 1
        '
        'grbTestSetup1
        '
        Me.grbTestSetup1.Controls.Add(Me.cb1kHz0dBmTone1)
        Me.grbTestSetup1.Controls.Add(Me.lbl1kHz0dBmTone1)
        Me.grbTestSetup1.Controls.Add(Me.Loopback1)
        Me.grbTestSetup1.Controls.Add(Me.lblLoopback1)
        Me.grbTestSetup1.Controls.Add(Me.XmtSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.lblXmtSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.RcvSigTestMode1)
        Me.grbTestSetup1.Controls.Add(Me.lblRcvSigTestMode1)
        Me.grbTestSetup1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTestSetup1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup1.Location = New System.Drawing.Point(232, 103)
        Me.grbTestSetup1.Name = "grbTestSetup1"
        Me.grbTestSetup1.Size = New System.Drawing.Size(236, 116)
        Me.grbTestSetup1.TabIndex = 130
        Me.grbTestSetup1.TabStop = False
        Me.grbTestSetup1.Text = " Test Setup "
        '
        'cb1kHz0dBmTone1
        '
        Me.cb1kHz0dBmTone1.BackColor = System.Drawing.SystemColors.Window
        Me.cb1kHz0dBmTone1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cb1kHz0dBmTone1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cb1kHz0dBmTone1.ForeColor = System.Drawing.Color.Black
        Me.cb1kHz0dBmTone1.FormatToType = valrevexComboBox.FormatType.None
        Me.cb1kHz0dBmTone1.Location = New System.Drawing.Point(124, 39)
        Me.cb1kHz0dBmTone1.MaxDropDownItems = 5
        Me.cb1kHz0dBmTone1.Name = "cb1kHz0dBmTone1"
        Me.cb1kHz0dBmTone1.Size = New System.Drawing.Size(106, 21)
        Me.cb1kHz0dBmTone1.TabIndex = 54
        Me.cb1kHz0dBmTone1.ValuesToDiscard = Nothing
        Me.cb1kHz0dBmTone1.ValuesToKeep = Nothing
        Me.cb1kHz0dBmTone1.valrevexDisableText = False
        Me.cb1kHz0dBmTone1.valrevexDpAdditionalValue = Nothing
        Me.cb1kHz0dBmTone1.valrevexDpMax = 0
        Me.cb1kHz0dBmTone1.valrevexDpMin = 0
        Me.cb1kHz0dBmTone1.valrevexDpName = "1kHz0dBmTone"
        Me.cb1kHz0dBmTone1.valrevexGrpIndex = 1
        '
        'lbl1kHz0dBmTone1
        '
        Me.lbl1kHz0dBmTone1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lbl1kHz0dBmTone1.Location = New System.Drawing.Point(7, 39)
        Me.lbl1kHz0dBmTone1.Name = "lbl1kHz0dBmTone1"
        Me.lbl1kHz0dBmTone1.Size = New System.Drawing.Size(139, 21)
        Me.lbl1kHz0dBmTone1.TabIndex = 53
        Me.lbl1kHz0dBmTone1.Text = "1 kHz, 0 dBm0 Tone"
        Me.lbl1kHz0dBmTone1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lbl1kHz0dBmTone1.valrevexDpName = "1kHz0dBmTone"
        Me.lbl1kHz0dBmTone1.valrevexGrpIndex = 1
        '
        'Loopback1
        '
        Me.Loopback1.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback1.ForeColor = System.Drawing.Color.Black
        Me.Loopback1.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback1.Location = New System.Drawing.Point(124, 16)
        Me.Loopback1.MaxDropDownItems = 5
        Me.Loopback1.Name = "Loopback1"
        Me.Loopback1.Size = New System.Drawing.Size(106, 21)
        Me.Loopback1.TabIndex = 52
        Me.Loopback1.ValuesToDiscard = Nothing
        Me.Loopback1.ValuesToKeep = Nothing
        Me.Loopback1.valrevexDisableText = False
        Me.Loopback1.valrevexDpAdditionalValue = Nothing
        Me.Loopback1.valrevexDpMax = 0
        Me.Loopback1.valrevexDpMin = 0
        Me.Loopback1.valrevexDpName = "Loopback"
        Me.Loopback1.valrevexGrpIndex = 1
        '
        'lblLoopback1
        '
        Me.lblLoopback1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLoopback1.Location = New System.Drawing.Point(7, 16)
        Me.lblLoopback1.Name = "lblLoopback1"
        Me.lblLoopback1.Size = New System.Drawing.Size(139, 21)
        Me.lblLoopback1.TabIndex = 51
        Me.lblLoopback1.Text = "Loopback"
        Me.lblLoopback1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback1.valrevexDpName = "Loopback"
        Me.lblLoopback1.valrevexGrpIndex = 1
        '
        'XmtSigTestMode1
        '
        Me.XmtSigTestMode1.BackColor = System.Drawing.SystemColors.Control
        Me.XmtSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode1.Location = New System.Drawing.Point(124, 62)
        Me.XmtSigTestMode1.MaxDropDownItems = 5
        Me.XmtSigTestMode1.Name = "XmtSigTestMode1"
        Me.XmtSigTestMode1.Size = New System.Drawing.Size(106, 21)
        Me.XmtSigTestMode1.TabIndex = 23
        Me.XmtSigTestMode1.Text = "-"
        Me.XmtSigTestMode1.ValuesToDiscard = Nothing
        Me.XmtSigTestMode1.ValuesToKeep = Nothing
        Me.XmtSigTestMode1.valrevexDisableText = True
        Me.XmtSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode1.valrevexDpMax = 0
        Me.XmtSigTestMode1.valrevexDpMin = 0
        Me.XmtSigTestMode1.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode1.valrevexGrpIndex = 1
        '
        'lblXmtSigTestMode1
        '
        Me.lblXmtSigTestMode1.Enabled = False
        Me.lblXmtSigTestMode1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblXmtSigTestMode1.Location = New System.Drawing.Point(7, 62)
        Me.lblXmtSigTestMode1.Name = "lblXmtSigTestMode1"
        Me.lblXmtSigTestMode1.Size = New System.Drawing.Size(139, 21)
        Me.lblXmtSigTestMode1.TabIndex = 22
        Me.lblXmtSigTestMode1.Text = "XMT Signaling"
        Me.lblXmtSigTestMode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode1.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode1.valrevexGrpIndex = 1
        '
        'RcvSigTestMode1
        '
        Me.RcvSigTestMode1.BackColor = System.Drawing.SystemColors.Control
        Me.RcvSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode1.Location = New System.Drawing.Point(124, 85)
        Me.RcvSigTestMode1.MaxDropDownItems = 5
        Me.RcvSigTestMode1.Name = "RcvSigTestMode1"
        Me.RcvSigTestMode1.Size = New System.Drawing.Size(106, 21)
        Me.RcvSigTestMode1.TabIndex = 25
        Me.RcvSigTestMode1.Text = "-"
        Me.RcvSigTestMode1.ValuesToDiscard = Nothing
        Me.RcvSigTestMode1.ValuesToKeep = Nothing
        Me.RcvSigTestMode1.valrevexDisableText = True
        Me.RcvSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode1.valrevexDpMax = 0
        Me.RcvSigTestMode1.valrevexDpMin = 0
        Me.RcvSigTestMode1.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode1.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode1
        '
        Me.lblRcvSigTestMode1.Enabled = False
        Me.lblRcvSigTestMode1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblRcvSigTestMode1.Location = New System.Drawing.Point(7, 85)
        Me.lblRcvSigTestMode1.Name = "lblRcvSigTestMode1"
        Me.lblRcvSigTestMode1.Size = New System.Drawing.Size(139, 21)
        Me.lblRcvSigTestMode1.TabIndex = 24
        Me.lblRcvSigTestMode1.Text = "RCV Signaling"
        Me.lblRcvSigTestMode1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode1.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode1.valrevexGrpIndex = 1
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.tabMain)
        Me.MainTabControl.Controls.Add(Me.tabFirmware)
        Me.MainTabControl.Location = New System.Drawing.Point(0, 27)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.Size = New System.Drawing.Size(479, 399)
        Me.MainTabControl.TabIndex = 133
        '
        'tabMain
        '
        Me.tabMain.BackColor = System.Drawing.SystemColors.Control
        Me.tabMain.Controls.Add(Me.grbSignalMonitor)
        Me.tabMain.Controls.Add(Me.grbAddress)
        Me.tabMain.Controls.Add(Me.grbChannelSetup1)
        Me.tabMain.Controls.Add(Me.grbCircuitAddress1)
        Me.tabMain.Controls.Add(Me.grbTestSetup1)
        Me.tabMain.Controls.Add(Me.grbVFSetup1)
        Me.tabMain.Controls.Add(Me.grbSignalSetup1)
        Me.tabMain.Controls.Add(Me.grbSignallingMonitor1)
        Me.tabMain.Location = New System.Drawing.Point(4, 23)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.Padding = New System.Windows.Forms.Padding(3)
        Me.tabMain.Size = New System.Drawing.Size(471, 372)
        Me.tabMain.TabIndex = 0
        Me.tabMain.Text = "Main"
        '
        'tabFirmware
        '
        Me.tabFirmware.BackColor = System.Drawing.SystemColors.Control
        Me.tabFirmware.Controls.Add(Me.grbFirmware)
        Me.tabFirmware.Location = New System.Drawing.Point(4, 23)
        Me.tabFirmware.Name = "tabFirmware"
        Me.tabFirmware.Padding = New System.Windows.Forms.Padding(3)
        Me.tabFirmware.Size = New System.Drawing.Size(471, 372)
        Me.tabFirmware.TabIndex = 1
        Me.tabFirmware.Text = "Firmware"
        '
        'grbFirmware
        '
        Me.grbFirmware.Controls.Add(Me.grbPackage2)
        Me.grbFirmware.Controls.Add(Me.grbPackage1)
        Me.grbFirmware.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbFirmware.Location = New System.Drawing.Point(5, 17)
        Me.grbFirmware.Name = "grbFirmware"
        Me.grbFirmware.Size = New System.Drawing.Size(460, 166)
        Me.grbFirmware.TabIndex = 442
        Me.grbFirmware.TabStop = False
        Me.grbFirmware.Text = " Firmware "
        '
        'grbPackage2
        '
        Me.grbPackage2.Controls.Add(Me.BootPackage2)
        Me.grbPackage2.Controls.Add(Me.Reboot2)
        Me.grbPackage2.Controls.Add(Me.Package2Status)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Status)
        Me.grbPackage2.Controls.Add(Me.Package2Version)
        Me.grbPackage2.Controls.Add(Me.lblPackage2Version)
        Me.grbPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage2.Location = New System.Drawing.Point(236, 32)
        Me.grbPackage2.Name = "grbPackage2"
        Me.grbPackage2.Size = New System.Drawing.Size(216, 111)
        Me.grbPackage2.TabIndex = 444
        Me.grbPackage2.TabStop = False
        Me.grbPackage2.Text = "Package 2"
        '
        'BootPackage2
        '
        Me.BootPackage2.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage2.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage2.ForeColor = System.Drawing.Color.Black
        Me.BootPackage2.Location = New System.Drawing.Point(36, 76)
        Me.BootPackage2.Name = "BootPackage2"
        Me.BootPackage2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage2.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage2.TabIndex = 316
        Me.BootPackage2.Text = "Reboot with this package"
        Me.BootPackage2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage2.UseVisualStyleBackColor = False
        Me.BootPackage2.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage2.valrevexDisableBackColor = False
        Me.BootPackage2.valrevexDisableText = True
        Me.BootPackage2.valrevexDpName = "BootPackage2"
        Me.BootPackage2.valrevexGrpIndex = 1
        Me.BootPackage2.Visible = False
        '
        'Reboot2
        '
        Me.Reboot2.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot2.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot2.ForeColor = System.Drawing.Color.Black
        Me.Reboot2.Location = New System.Drawing.Point(55, 76)
        Me.Reboot2.Name = "Reboot2"
        Me.Reboot2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot2.Size = New System.Drawing.Size(106, 22)
        Me.Reboot2.TabIndex = 316
        Me.Reboot2.Text = "Reboot"
        Me.Reboot2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot2.UseVisualStyleBackColor = False
        Me.Reboot2.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot2.valrevexDisableBackColor = False
        Me.Reboot2.valrevexDisableText = True
        Me.Reboot2.valrevexDpName = "Reboot"
        Me.Reboot2.valrevexGrpIndex = 1
        '
        'Package2Status
        '
        Me.Package2Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Status.ForeColor = System.Drawing.Color.Black
        Me.Package2Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Status.Location = New System.Drawing.Point(74, 43)
        Me.Package2Status.Name = "Package2Status"
        Me.Package2Status.Size = New System.Drawing.Size(132, 21)
        Me.Package2Status.TabIndex = 16
        Me.Package2Status.Text = "-"
        Me.Package2Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Status.valrevexDisableBackColor = False
        Me.Package2Status.valrevexDisableText = True
        Me.Package2Status.valrevexDpName = "Package2Status"
        Me.Package2Status.valrevexGrpIndex = 1
        '
        'lblPackage2Status
        '
        Me.lblPackage2Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage2Status.Name = "lblPackage2Status"
        Me.lblPackage2Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage2Status.TabIndex = 15
        Me.lblPackage2Status.Text = "Status"
        Me.lblPackage2Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Status.valrevexDpName = "Package2Status"
        Me.lblPackage2Status.valrevexGrpIndex = 1
        '
        'Package2Version
        '
        Me.Package2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package2Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package2Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package2Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package2Version.ForeColor = System.Drawing.Color.Black
        Me.Package2Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package2Version.Location = New System.Drawing.Point(74, 20)
        Me.Package2Version.Name = "Package2Version"
        Me.Package2Version.Size = New System.Drawing.Size(132, 21)
        Me.Package2Version.TabIndex = 4
        Me.Package2Version.Text = "-"
        Me.Package2Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package2Version.valrevexDisableBackColor = True
        Me.Package2Version.valrevexDisableText = False
        Me.Package2Version.valrevexDpName = "Package2Version"
        Me.Package2Version.valrevexGrpIndex = 1
        '
        'lblPackage2Version
        '
        Me.lblPackage2Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage2Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage2Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage2Version.Name = "lblPackage2Version"
        Me.lblPackage2Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage2Version.TabIndex = 3
        Me.lblPackage2Version.Text = "Version"
        Me.lblPackage2Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage2Version.valrevexDpName = "Package2Version"
        Me.lblPackage2Version.valrevexGrpIndex = 1
        '
        'grbPackage1
        '
        Me.grbPackage1.Controls.Add(Me.BootPackage1)
        Me.grbPackage1.Controls.Add(Me.Reboot1)
        Me.grbPackage1.Controls.Add(Me.Package1Status)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Status)
        Me.grbPackage1.Controls.Add(Me.Package1Version)
        Me.grbPackage1.Controls.Add(Me.lblPackage1Version)
        Me.grbPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPackage1.Location = New System.Drawing.Point(8, 32)
        Me.grbPackage1.Name = "grbPackage1"
        Me.grbPackage1.Size = New System.Drawing.Size(216, 111)
        Me.grbPackage1.TabIndex = 443
        Me.grbPackage1.TabStop = False
        Me.grbPackage1.Text = "Package 1"
        '
        'BootPackage1
        '
        Me.BootPackage1.Appearance = System.Windows.Forms.Appearance.Button
        Me.BootPackage1.BackColor = System.Drawing.SystemColors.Control
        Me.BootPackage1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.BootPackage1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BootPackage1.ForeColor = System.Drawing.Color.Black
        Me.BootPackage1.Location = New System.Drawing.Point(36, 76)
        Me.BootPackage1.Name = "BootPackage1"
        Me.BootPackage1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.BootPackage1.Size = New System.Drawing.Size(144, 22)
        Me.BootPackage1.TabIndex = 317
        Me.BootPackage1.Text = "Reboot with this package"
        Me.BootPackage1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BootPackage1.UseVisualStyleBackColor = False
        Me.BootPackage1.valrevexAllowCheckedWhenDisabled = False
        Me.BootPackage1.valrevexDisableBackColor = False
        Me.BootPackage1.valrevexDisableText = True
        Me.BootPackage1.valrevexDpName = "BootPackage1"
        Me.BootPackage1.valrevexGrpIndex = 1
        Me.BootPackage1.Visible = False
        '
        'Reboot1
        '
        Me.Reboot1.Appearance = System.Windows.Forms.Appearance.Button
        Me.Reboot1.BackColor = System.Drawing.SystemColors.Control
        Me.Reboot1.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Reboot1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Reboot1.ForeColor = System.Drawing.Color.Black
        Me.Reboot1.Location = New System.Drawing.Point(55, 76)
        Me.Reboot1.Name = "Reboot1"
        Me.Reboot1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Reboot1.Size = New System.Drawing.Size(106, 22)
        Me.Reboot1.TabIndex = 316
        Me.Reboot1.Text = "Reboot"
        Me.Reboot1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Reboot1.UseVisualStyleBackColor = False
        Me.Reboot1.valrevexAllowCheckedWhenDisabled = False
        Me.Reboot1.valrevexDisableBackColor = False
        Me.Reboot1.valrevexDisableText = True
        Me.Reboot1.valrevexDpName = "Reboot"
        Me.Reboot1.valrevexGrpIndex = 1
        '
        'Package1Status
        '
        Me.Package1Status.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Status.ForeColor = System.Drawing.Color.Black
        Me.Package1Status.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Status.Location = New System.Drawing.Point(74, 43)
        Me.Package1Status.Name = "Package1Status"
        Me.Package1Status.Size = New System.Drawing.Size(132, 21)
        Me.Package1Status.TabIndex = 16
        Me.Package1Status.Text = "-"
        Me.Package1Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Status.valrevexDisableBackColor = False
        Me.Package1Status.valrevexDisableText = True
        Me.Package1Status.valrevexDpName = "Package1Status"
        Me.Package1Status.valrevexGrpIndex = 1
        '
        'lblPackage1Status
        '
        Me.lblPackage1Status.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Status.Location = New System.Drawing.Point(8, 43)
        Me.lblPackage1Status.Name = "lblPackage1Status"
        Me.lblPackage1Status.Size = New System.Drawing.Size(116, 21)
        Me.lblPackage1Status.TabIndex = 15
        Me.lblPackage1Status.Text = "Status"
        Me.lblPackage1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Status.valrevexDpName = "Package1Status"
        Me.lblPackage1Status.valrevexGrpIndex = 1
        '
        'Package1Version
        '
        Me.Package1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.Package1Version.BackColor = System.Drawing.SystemColors.Control
        Me.Package1Version.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Package1Version.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Package1Version.ForeColor = System.Drawing.Color.Black
        Me.Package1Version.FormatToType = valrevexLabel.FormatType.None
        Me.Package1Version.Location = New System.Drawing.Point(74, 20)
        Me.Package1Version.Name = "Package1Version"
        Me.Package1Version.Size = New System.Drawing.Size(132, 21)
        Me.Package1Version.TabIndex = 4
        Me.Package1Version.Text = "-"
        Me.Package1Version.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Package1Version.valrevexDisableBackColor = True
        Me.Package1Version.valrevexDisableText = False
        Me.Package1Version.valrevexDpName = "Package1Version"
        Me.Package1Version.valrevexGrpIndex = 1
        '
        'lblPackage1Version
        '
        Me.lblPackage1Version.AccessibleRole = System.Windows.Forms.AccessibleRole.PageTabList
        Me.lblPackage1Version.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPackage1Version.Location = New System.Drawing.Point(7, 20)
        Me.lblPackage1Version.Name = "lblPackage1Version"
        Me.lblPackage1Version.Size = New System.Drawing.Size(115, 21)
        Me.lblPackage1Version.TabIndex = 3
        Me.lblPackage1Version.Text = "Version"
        Me.lblPackage1Version.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPackage1Version.valrevexDpName = "Package1Version"
        Me.lblPackage1Version.valrevexGrpIndex = 1
        '
        '_4WVF08
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "_4WVF08"
        Me.Size = New System.Drawing.Size(481, 489)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSignalMonitor.ResumeLayout(False)
        Me.grbCircuitAddress1.ResumeLayout(False)
        CType(Me.XmtAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ExpAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVFSetup1.ResumeLayout(False)
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbSignallingMonitor1.ResumeLayout(False)
        Me.grbSignalSetup1.ResumeLayout(False)
        Me.grbChannelSetup1.ResumeLayout(False)
        Me.grbTestSetup1.ResumeLayout(False)
        Me.MainTabControl.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.tabFirmware.ResumeLayout(False)
        Me.grbFirmware.ResumeLayout(False)
        Me.grbPackage2.ResumeLayout(False)
        Me.grbPackage1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
