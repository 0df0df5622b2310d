Partial Class _4WVF
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents lblRack As VALREVEX.valrevexHeader
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblSlot As VALREVEX.valrevexHeader
    Friend WithEvents lblShelf As VALREVEX.valrevexHeader
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblCh2VF As System.Windows.Forms.Label
    Friend WithEvents lblCh1VF As System.Windows.Forms.Label
    Friend WithEvents lblChannel1 As VALREVEX.valrevexHeader
    Friend WithEvents Channel1 As VALREVEX.valrevexComboBox
    Friend WithEvents Channel2 As VALREVEX.valrevexComboBox
    Friend WithEvents lblChannel2 As VALREVEX.valrevexHeader
    Friend WithEvents Shelf As VALREVEX.valrevexSpinBoxInt
    Friend WithEvents Rack As VALREVEX.valrevexSpinBoxInt
    Friend WithEvents Slot As VALREVEX.valrevexSpinBoxInt
    Friend WithEvents lblRcvLevel As VALREVEX.valrevexHeader
    Friend WithEvents lblXmtLevel As VALREVEX.valrevexHeader
    Friend WithEvents XmtLevel2 As VALREVEX.valrevexSpinBoxDec
    Friend WithEvents XmtLevel1 As VALREVEX.valrevexSpinBoxDec
    Friend WithEvents RcvLevel2 As VALREVEX.valrevexSpinBoxDec
    Friend WithEvents RcvLevel1 As VALREVEX.valrevexSpinBoxDec
    Friend WithEvents lblLoopback As VALREVEX.valrevexHeader
    Friend WithEvents Access2 As VALREVEX.valrevexComboBox
    Friend WithEvents Access1 As VALREVEX.valrevexComboBox
    Friend WithEvents lblAccess As VALREVEX.valrevexHeader
    Friend WithEvents E_Status2 As VALREVEX.valrevexLabel
    Friend WithEvents M_Status2 As VALREVEX.valrevexLabel
    Friend WithEvents M_Status1 As VALREVEX.valrevexLabel
    Friend WithEvents E_Status1 As VALREVEX.valrevexLabel
    Friend WithEvents lblM_Status As VALREVEX.valrevexHeader
    Friend WithEvents lblE_Status As VALREVEX.valrevexHeader
    Friend WithEvents UnitTemperature As VALREVEX.valrevexLabel
    Friend WithEvents lblUnitTemperature As VALREVEX.valrevexHeader
    Friend WithEvents XmtSigTestMode1 As VALREVEX.valrevexComboBox
    Friend WithEvents RcvSigTestMode2 As VALREVEX.valrevexComboBox
    Friend WithEvents XmtSigTestMode2 As VALREVEX.valrevexComboBox
    Friend WithEvents RcvSigTestMode1 As VALREVEX.valrevexComboBox
    Friend WithEvents lblRcvSigTestMode As VALREVEX.valrevexHeader
    Friend WithEvents lblXmtSigTestMode As VALREVEX.valrevexHeader
    Friend WithEvents lblSignallingType As VALREVEX.valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbTestSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblCh2TS As System.Windows.Forms.Label
    Friend WithEvents lblCh1TS As System.Windows.Forms.Label
    Friend WithEvents grbSignallingSetup As System.Windows.Forms.GroupBox
    Friend WithEvents lblCh2M As System.Windows.Forms.Label
    Friend WithEvents lblCh1M As System.Windows.Forms.Label
    Friend WithEvents grbBC96Setup As System.Windows.Forms.GroupBox
    Friend WithEvents MyAddress As VALREVEX.valrevexSpinBoxInt
    Friend WithEvents lblMyAddress As VALREVEX.valrevexHeader
    Friend WithEvents RcvdAddress As VALREVEX.valrevexLabel
    Friend WithEvents FarAddress As VALREVEX.valrevexSpinBoxInt
    Friend WithEvents lblRcvdAddress As VALREVEX.valrevexHeader
    Friend WithEvents lblFarAddress As VALREVEX.valrevexHeader
    Friend WithEvents UnitStatus As VALREVEX.valrevexLabel
    Friend WithEvents lblUnitStatus As VALREVEX.valrevexHeader
    Friend WithEvents Addressable As VALREVEX.valrevexCheckBox
    Friend WithEvents grbSignallingMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents cbLoopback As VALREVEX.valrevexComboBox
    Friend WithEvents cbLoopback2 As VALREVEX.valrevexComboBox
    Friend WithEvents MainPanel As System.Windows.Forms.Panel
    Friend WithEvents SignallingType As VALREVEX.valrevexComboBox
    Friend WithEvents clrSigTest As VALREVEX.valrevexCheckBox
    Friend WithEvents NeedClearTest As VALREVEX.valrevexLabel
    Friend WithEvents Loopback As System.Windows.Forms.Label
    Friend WithEvents Loopback2 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbVFSetup = New System.Windows.Forms.GroupBox()
        Me.lblCh2VF = New System.Windows.Forms.Label()
        Me.lblCh1VF = New System.Windows.Forms.Label()
        Me.RcvLevel2 = New VALREVEX.valrevexSpinBoxDec()
        Me.XmtLevel2 = New VALREVEX.valrevexSpinBoxDec()
        Me.RcvLevel1 = New VALREVEX.valrevexSpinBoxDec()
        Me.XmtLevel1 = New VALREVEX.valrevexSpinBoxDec()
        Me.lblRcvLevel = New VALREVEX.valrevexHeader()
        Me.lblXmtLevel = New VALREVEX.valrevexHeader()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.Slot = New VALREVEX.valrevexSpinBoxInt()
        Me.Shelf = New VALREVEX.valrevexSpinBoxInt()
        Me.Rack = New VALREVEX.valrevexSpinBoxInt()
        Me.lblSlot = New VALREVEX.valrevexHeader()
        Me.lblShelf = New VALREVEX.valrevexHeader()
        Me.lblRack = New VALREVEX.valrevexHeader()
        Me.Channel2 = New VALREVEX.valrevexComboBox()
        Me.lblChannel2 = New VALREVEX.valrevexHeader()
        Me.Channel1 = New VALREVEX.valrevexComboBox()
        Me.lblChannel1 = New VALREVEX.valrevexHeader()
        Me.grbTestSetup = New System.Windows.Forms.GroupBox()
        Me.NeedClearTest = New VALREVEX.valrevexLabel()
        Me.cbLoopback2 = New VALREVEX.valrevexComboBox()
        Me.cbLoopback = New VALREVEX.valrevexComboBox()
        Me.lblCh2TS = New System.Windows.Forms.Label()
        Me.lblCh1TS = New System.Windows.Forms.Label()
        Me.Access2 = New VALREVEX.valrevexComboBox()
        Me.Access1 = New VALREVEX.valrevexComboBox()
        Me.lblAccess = New VALREVEX.valrevexHeader()
        Me.RcvSigTestMode1 = New VALREVEX.valrevexComboBox()
        Me.RcvSigTestMode2 = New VALREVEX.valrevexComboBox()
        Me.XmtSigTestMode1 = New VALREVEX.valrevexComboBox()
        Me.XmtSigTestMode2 = New VALREVEX.valrevexComboBox()
        Me.lblXmtSigTestMode = New VALREVEX.valrevexHeader()
        Me.lblRcvSigTestMode = New VALREVEX.valrevexHeader()
        Me.clrSigTest = New VALREVEX.valrevexCheckBox()
        Me.Loopback = New System.Windows.Forms.Label()
        Me.Loopback2 = New System.Windows.Forms.Label()
        Me.lblLoopback = New VALREVEX.valrevexHeader()
        Me.grbSignallingSetup = New System.Windows.Forms.GroupBox()
        Me.SignallingType = New VALREVEX.valrevexComboBox()
        Me.lblSignallingType = New VALREVEX.valrevexHeader()
        Me.grbSignallingMonitor = New System.Windows.Forms.GroupBox()
        Me.E_Status2 = New VALREVEX.valrevexLabel()
        Me.lblCh2M = New System.Windows.Forms.Label()
        Me.lblCh1M = New System.Windows.Forms.Label()
        Me.M_Status2 = New VALREVEX.valrevexLabel()
        Me.E_Status1 = New VALREVEX.valrevexLabel()
        Me.M_Status1 = New VALREVEX.valrevexLabel()
        Me.lblM_Status = New VALREVEX.valrevexHeader()
        Me.lblE_Status = New VALREVEX.valrevexHeader()
        Me.UnitTemperature = New VALREVEX.valrevexLabel()
        Me.lblUnitTemperature = New VALREVEX.valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.grbBC96Setup = New System.Windows.Forms.GroupBox()
        Me.Addressable = New VALREVEX.valrevexCheckBox()
        Me.MyAddress = New VALREVEX.valrevexSpinBoxInt()
        Me.lblMyAddress = New VALREVEX.valrevexHeader()
        Me.RcvdAddress = New VALREVEX.valrevexLabel()
        Me.FarAddress = New VALREVEX.valrevexSpinBoxInt()
        Me.lblRcvdAddress = New VALREVEX.valrevexHeader()
        Me.lblFarAddress = New VALREVEX.valrevexHeader()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.UnitStatus = New VALREVEX.valrevexLabel()
        Me.lblUnitStatus = New VALREVEX.valrevexHeader()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbAddress.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTestSetup.SuspendLayout()
        Me.grbSignallingSetup.SuspendLayout()
        Me.grbSignallingMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbBC96Setup.SuspendLayout()
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMonitor.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(520, 24)
        Me.lblUnitName.Text = "4WVF (86444-05)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 364)
        Me.lblHelp.Size = New System.Drawing.Size(504, 48)
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.lblCh2VF)
        Me.grbVFSetup.Controls.Add(Me.lblCh1VF)
        Me.grbVFSetup.Controls.Add(Me.RcvLevel2)
        Me.grbVFSetup.Controls.Add(Me.XmtLevel2)
        Me.grbVFSetup.Controls.Add(Me.RcvLevel1)
        Me.grbVFSetup.Controls.Add(Me.XmtLevel1)
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevel)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevel)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(8, 108)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(240, 72)
        Me.grbVFSetup.TabIndex = 9
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'lblCh2VF
        '
        Me.lblCh2VF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh2VF.Location = New System.Drawing.Point(171, 10)
        Me.lblCh2VF.Name = "lblCh2VF"
        Me.lblCh2VF.Size = New System.Drawing.Size(60, 16)
        Me.lblCh2VF.TabIndex = 11
        Me.lblCh2VF.Text = "Ch B"
        Me.lblCh2VF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh1VF
        '
        Me.lblCh1VF.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh1VF.Location = New System.Drawing.Point(109, 10)
        Me.lblCh1VF.Name = "lblCh1VF"
        Me.lblCh1VF.Size = New System.Drawing.Size(60, 16)
        Me.lblCh1VF.TabIndex = 10
        Me.lblCh1VF.Text = "Ch A"
        Me.lblCh1VF.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RcvLevel2
        '
        Me.RcvLevel2.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel2.DecimalPlaces = 1
        Me.RcvLevel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel2.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel2.Location = New System.Drawing.Point(171, 47)
        Me.RcvLevel2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel2.Name = "RcvLevel2"
        Me.RcvLevel2.Size = New System.Drawing.Size(60, 21)
        Me.RcvLevel2.TabIndex = 17
        Me.RcvLevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel2.valrevexDisableText = False
        Me.RcvLevel2.valrevexDpMax = 13.0!
        Me.RcvLevel2.valrevexDpMin = -11.0!
        Me.RcvLevel2.valrevexDpName = "RcvLevel"
        Me.RcvLevel2.valrevexGrpIndex = 2
        '
        'XmtLevel2
        '
        Me.XmtLevel2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel2.DecimalPlaces = 1
        Me.XmtLevel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel2.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel2.Location = New System.Drawing.Point(171, 26)
        Me.XmtLevel2.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel2.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel2.Name = "XmtLevel2"
        Me.XmtLevel2.Size = New System.Drawing.Size(60, 21)
        Me.XmtLevel2.TabIndex = 14
        Me.XmtLevel2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel2.valrevexDisableText = False
        Me.XmtLevel2.valrevexDpMax = 6.5!
        Me.XmtLevel2.valrevexDpMin = -17.5!
        Me.XmtLevel2.valrevexDpName = "XmtLevel"
        Me.XmtLevel2.valrevexGrpIndex = 2
        '
        'RcvLevel1
        '
        Me.RcvLevel1.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel1.DecimalPlaces = 1
        Me.RcvLevel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel1.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel1.Location = New System.Drawing.Point(109, 47)
        Me.RcvLevel1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel1.Name = "RcvLevel1"
        Me.RcvLevel1.Size = New System.Drawing.Size(60, 21)
        Me.RcvLevel1.TabIndex = 16
        Me.RcvLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel1.valrevexDisableText = False
        Me.RcvLevel1.valrevexDpMax = 13.0!
        Me.RcvLevel1.valrevexDpMin = -11.0!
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
        Me.XmtLevel1.Location = New System.Drawing.Point(109, 26)
        Me.XmtLevel1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel1.Name = "XmtLevel1"
        Me.XmtLevel1.Size = New System.Drawing.Size(60, 21)
        Me.XmtLevel1.TabIndex = 13
        Me.XmtLevel1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel1.valrevexDisableText = False
        Me.XmtLevel1.valrevexDpMax = 6.5!
        Me.XmtLevel1.valrevexDpMin = -17.5!
        Me.XmtLevel1.valrevexDpName = "XmtLevel"
        Me.XmtLevel1.valrevexGrpIndex = 1
        '
        'lblRcvLevel
        '
        Me.lblRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvLevel.Location = New System.Drawing.Point(7, 47)
        Me.lblRcvLevel.Name = "lblRcvLevel"
        Me.lblRcvLevel.Size = New System.Drawing.Size(130, 21)
        Me.lblRcvLevel.TabIndex = 15
        Me.lblRcvLevel.Text = "RCV Level [dBm]"
        Me.lblRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel.valrevexDpName = "RcvLevel"
        Me.lblRcvLevel.valrevexGrpIndex = 1
        '
        'lblXmtLevel
        '
        Me.lblXmtLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLevel.Location = New System.Drawing.Point(7, 26)
        Me.lblXmtLevel.Name = "lblXmtLevel"
        Me.lblXmtLevel.Size = New System.Drawing.Size(130, 21)
        Me.lblXmtLevel.TabIndex = 12
        Me.lblXmtLevel.Text = "XMT Level [dBm]"
        Me.lblXmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel.valrevexDpName = "XmtLevel"
        Me.lblXmtLevel.valrevexGrpIndex = 1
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
        Me.grbAddress.Location = New System.Drawing.Point(8, 289)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(240, 44)
        Me.grbAddress.TabIndex = 26
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = " Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(192, 18)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(40, 21)
        Me.Slot.TabIndex = 32
        Me.Slot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Slot.valrevexDpMax = 15
        Me.Slot.valrevexDpMin = 1
        Me.Slot.valrevexDpName = "Slot"
        Me.Slot.valrevexGrpIndex = 1
        Me.Slot.valrevexSpareGroupIndex = 2
        '
        'Shelf
        '
        Me.Shelf.BackColor = System.Drawing.SystemColors.Window
        Me.Shelf.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Shelf.ForeColor = System.Drawing.Color.Black
        Me.Shelf.Location = New System.Drawing.Point(118, 18)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(40, 21)
        Me.Shelf.TabIndex = 30
        Me.Shelf.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Shelf.valrevexDpMax = 64
        Me.Shelf.valrevexDpMin = 1
        Me.Shelf.valrevexDpName = "Shelf"
        Me.Shelf.valrevexGrpIndex = 1
        Me.Shelf.valrevexSpareGroupIndex = 2
        '
        'Rack
        '
        Me.Rack.BackColor = System.Drawing.SystemColors.Window
        Me.Rack.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Rack.ForeColor = System.Drawing.Color.Black
        Me.Rack.Location = New System.Drawing.Point(37, 18)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(40, 21)
        Me.Rack.TabIndex = 28
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        Me.Rack.valrevexSpareGroupIndex = 2
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(165, 18)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(41, 21)
        Me.lblSlot.TabIndex = 31
        Me.lblSlot.Text = "Slot"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(85, 18)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(49, 21)
        Me.lblShelf.TabIndex = 29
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
        Me.lblRack.Size = New System.Drawing.Size(53, 21)
        Me.lblRack.TabIndex = 27
        Me.lblRack.Text = "Rack"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'Channel2
        '
        Me.Channel2.BackColor = System.Drawing.SystemColors.Window
        Me.Channel2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel2.ForeColor = System.Drawing.Color.Black
        Me.Channel2.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel2.Location = New System.Drawing.Point(163, 18)
        Me.Channel2.MaxDropDownItems = 26
        Me.Channel2.Name = "Channel2"
        Me.Channel2.Size = New System.Drawing.Size(68, 21)
        Me.Channel2.TabIndex = 5
        Me.Channel2.ValuesToDiscard = Nothing
        Me.Channel2.ValuesToKeep = Nothing
        Me.Channel2.valrevexDisableText = False
        Me.Channel2.valrevexDpAdditionalValue = "-"
        Me.Channel2.valrevexDpFillType = 1
        Me.Channel2.valrevexDpMax = 24
        Me.Channel2.valrevexDpMin = 1
        Me.Channel2.valrevexDpName = "Channel"
        Me.Channel2.valrevexGrpIndex = 2
        '
        'lblChannel2
        '
        Me.lblChannel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel2.Location = New System.Drawing.Point(131, 18)
        Me.lblChannel2.Name = "lblChannel2"
        Me.lblChannel2.Size = New System.Drawing.Size(49, 21)
        Me.lblChannel2.TabIndex = 4
        Me.lblChannel2.Text = "Ch B"
        Me.lblChannel2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel2.valrevexDpName = "Channel"
        Me.lblChannel2.valrevexGrpIndex = 2
        '
        'Channel1
        '
        Me.Channel1.BackColor = System.Drawing.SystemColors.Window
        Me.Channel1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel1.ForeColor = System.Drawing.Color.Black
        Me.Channel1.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel1.Location = New System.Drawing.Point(40, 18)
        Me.Channel1.MaxDropDownItems = 26
        Me.Channel1.Name = "Channel1"
        Me.Channel1.Size = New System.Drawing.Size(68, 21)
        Me.Channel1.TabIndex = 3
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
        Me.lblChannel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel1.Location = New System.Drawing.Point(7, 18)
        Me.lblChannel1.Name = "lblChannel1"
        Me.lblChannel1.Size = New System.Drawing.Size(57, 21)
        Me.lblChannel1.TabIndex = 2
        Me.lblChannel1.Text = "Ch A"
        Me.lblChannel1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel1.valrevexDpName = "Channel"
        Me.lblChannel1.valrevexGrpIndex = 1
        '
        'grbTestSetup
        '
        Me.grbTestSetup.Controls.Add(Me.NeedClearTest)
        Me.grbTestSetup.Controls.Add(Me.cbLoopback2)
        Me.grbTestSetup.Controls.Add(Me.cbLoopback)
        Me.grbTestSetup.Controls.Add(Me.lblCh2TS)
        Me.grbTestSetup.Controls.Add(Me.lblCh1TS)
        Me.grbTestSetup.Controls.Add(Me.Access2)
        Me.grbTestSetup.Controls.Add(Me.Access1)
        Me.grbTestSetup.Controls.Add(Me.lblAccess)
        Me.grbTestSetup.Controls.Add(Me.RcvSigTestMode1)
        Me.grbTestSetup.Controls.Add(Me.RcvSigTestMode2)
        Me.grbTestSetup.Controls.Add(Me.XmtSigTestMode1)
        Me.grbTestSetup.Controls.Add(Me.XmtSigTestMode2)
        Me.grbTestSetup.Controls.Add(Me.lblXmtSigTestMode)
        Me.grbTestSetup.Controls.Add(Me.lblRcvSigTestMode)
        Me.grbTestSetup.Controls.Add(Me.clrSigTest)
        Me.grbTestSetup.Controls.Add(Me.Loopback)
        Me.grbTestSetup.Controls.Add(Me.Loopback2)
        Me.grbTestSetup.Controls.Add(Me.lblLoopback)
        Me.grbTestSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbTestSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTestSetup.Location = New System.Drawing.Point(256, 0)
        Me.grbTestSetup.Name = "grbTestSetup"
        Me.grbTestSetup.Size = New System.Drawing.Size(256, 132)
        Me.grbTestSetup.TabIndex = 33
        Me.grbTestSetup.TabStop = False
        Me.grbTestSetup.Text = " Test Setup"
        '
        'NeedClearTest
        '
        Me.NeedClearTest.BackColor = System.Drawing.SystemColors.Control
        Me.NeedClearTest.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NeedClearTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NeedClearTest.ForeColor = System.Drawing.Color.Black
        Me.NeedClearTest.FormatToType = valrevexLabel.FormatType.None
        Me.NeedClearTest.Location = New System.Drawing.Point(16, 16)
        Me.NeedClearTest.Name = "NeedClearTest"
        Me.NeedClearTest.Size = New System.Drawing.Size(12, 12)
        Me.NeedClearTest.TabIndex = 531
        Me.NeedClearTest.Text = "-"
        Me.NeedClearTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NeedClearTest.valrevexDisableBackColor = False
        Me.NeedClearTest.valrevexDisableText = False
        Me.NeedClearTest.valrevexDpName = "NeedClr"
        Me.NeedClearTest.valrevexGrpIndex = 1
        Me.NeedClearTest.Visible = False
        '
        'cbLoopback2
        '
        Me.cbLoopback2.BackColor = System.Drawing.SystemColors.Window
        Me.cbLoopback2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbLoopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLoopback2.ForeColor = System.Drawing.Color.Black
        Me.cbLoopback2.FormatToType = valrevexComboBox.FormatType.None
        Me.cbLoopback2.Location = New System.Drawing.Point(174, 53)
        Me.cbLoopback2.MaxDropDownItems = 10
        Me.cbLoopback2.Name = "cbLoopback2"
        Me.cbLoopback2.Size = New System.Drawing.Size(75, 21)
        Me.cbLoopback2.TabIndex = 41
        Me.cbLoopback2.ValuesToDiscard = Nothing
        Me.cbLoopback2.ValuesToKeep = Nothing
        Me.cbLoopback2.valrevexDisableText = False
        Me.cbLoopback2.valrevexDpAdditionalValue = Nothing
        Me.cbLoopback2.valrevexDpMax = 0
        Me.cbLoopback2.valrevexDpMin = 0
        Me.cbLoopback2.valrevexDpName = "Loopback"
        Me.cbLoopback2.valrevexGrpIndex = 2
        '
        'cbLoopback
        '
        Me.cbLoopback.BackColor = System.Drawing.SystemColors.Window
        Me.cbLoopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.cbLoopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbLoopback.ForeColor = System.Drawing.Color.Black
        Me.cbLoopback.FormatToType = valrevexComboBox.FormatType.None
        Me.cbLoopback.Location = New System.Drawing.Point(94, 53)
        Me.cbLoopback.MaxDropDownItems = 10
        Me.cbLoopback.Name = "cbLoopback"
        Me.cbLoopback.Size = New System.Drawing.Size(75, 21)
        Me.cbLoopback.TabIndex = 40
        Me.cbLoopback.ValuesToDiscard = Nothing
        Me.cbLoopback.ValuesToKeep = Nothing
        Me.cbLoopback.valrevexDisableText = False
        Me.cbLoopback.valrevexDpAdditionalValue = Nothing
        Me.cbLoopback.valrevexDpMax = 0
        Me.cbLoopback.valrevexDpMin = 0
        Me.cbLoopback.valrevexDpName = "Loopback"
        Me.cbLoopback.valrevexGrpIndex = 1
        '
        'lblCh2TS
        '
        Me.lblCh2TS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh2TS.Location = New System.Drawing.Point(174, 10)
        Me.lblCh2TS.Name = "lblCh2TS"
        Me.lblCh2TS.Size = New System.Drawing.Size(75, 16)
        Me.lblCh2TS.TabIndex = 35
        Me.lblCh2TS.Text = "Ch B"
        Me.lblCh2TS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh1TS
        '
        Me.lblCh1TS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh1TS.Location = New System.Drawing.Point(94, 10)
        Me.lblCh1TS.Name = "lblCh1TS"
        Me.lblCh1TS.Size = New System.Drawing.Size(75, 16)
        Me.lblCh1TS.TabIndex = 34
        Me.lblCh1TS.Text = "Ch A"
        Me.lblCh1TS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Access2
        '
        Me.Access2.BackColor = System.Drawing.SystemColors.Window
        Me.Access2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Access2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access2.ForeColor = System.Drawing.Color.Black
        Me.Access2.FormatToType = valrevexComboBox.FormatType.None
        Me.Access2.Location = New System.Drawing.Point(174, 28)
        Me.Access2.MaxDropDownItems = 10
        Me.Access2.Name = "Access2"
        Me.Access2.Size = New System.Drawing.Size(75, 21)
        Me.Access2.TabIndex = 38
        Me.Access2.ValuesToDiscard = Nothing
        Me.Access2.ValuesToKeep = Nothing
        Me.Access2.valrevexDisableText = False
        Me.Access2.valrevexDpAdditionalValue = Nothing
        Me.Access2.valrevexDpMax = 0
        Me.Access2.valrevexDpMin = 0
        Me.Access2.valrevexDpName = "Access"
        Me.Access2.valrevexGrpIndex = 2
        '
        'Access1
        '
        Me.Access1.BackColor = System.Drawing.SystemColors.Window
        Me.Access1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Access1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access1.ForeColor = System.Drawing.Color.Black
        Me.Access1.FormatToType = valrevexComboBox.FormatType.None
        Me.Access1.Location = New System.Drawing.Point(94, 28)
        Me.Access1.MaxDropDownItems = 10
        Me.Access1.Name = "Access1"
        Me.Access1.Size = New System.Drawing.Size(75, 21)
        Me.Access1.TabIndex = 37
        Me.Access1.ValuesToDiscard = Nothing
        Me.Access1.ValuesToKeep = Nothing
        Me.Access1.valrevexDisableText = False
        Me.Access1.valrevexDpAdditionalValue = Nothing
        Me.Access1.valrevexDpMax = 0
        Me.Access1.valrevexDpMin = 0
        Me.Access1.valrevexDpName = "Access"
        Me.Access1.valrevexGrpIndex = 1
        '
        'lblAccess
        '
        Me.lblAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccess.Location = New System.Drawing.Point(7, 28)
        Me.lblAccess.Name = "lblAccess"
        Me.lblAccess.Size = New System.Drawing.Size(113, 21)
        Me.lblAccess.TabIndex = 36
        Me.lblAccess.Text = "Bantam Jack"
        Me.lblAccess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccess.valrevexDpName = "Access"
        Me.lblAccess.valrevexGrpIndex = 1
        '
        'RcvSigTestMode1
        '
        Me.RcvSigTestMode1.BackColor = System.Drawing.SystemColors.Window
        Me.RcvSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode1.ItemHeight = 13
        Me.RcvSigTestMode1.Location = New System.Drawing.Point(94, 103)
        Me.RcvSigTestMode1.MaxDropDownItems = 10
        Me.RcvSigTestMode1.Name = "RcvSigTestMode1"
        Me.RcvSigTestMode1.Size = New System.Drawing.Size(75, 21)
        Me.RcvSigTestMode1.TabIndex = 46
        Me.RcvSigTestMode1.ValuesToDiscard = Nothing
        Me.RcvSigTestMode1.ValuesToKeep = Nothing
        Me.RcvSigTestMode1.valrevexDisableText = False
        Me.RcvSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode1.valrevexDpMax = 0
        Me.RcvSigTestMode1.valrevexDpMin = 0
        Me.RcvSigTestMode1.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode1.valrevexGrpIndex = 1
        '
        'RcvSigTestMode2
        '
        Me.RcvSigTestMode2.BackColor = System.Drawing.SystemColors.Window
        Me.RcvSigTestMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.RcvSigTestMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvSigTestMode2.ForeColor = System.Drawing.Color.Black
        Me.RcvSigTestMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvSigTestMode2.Location = New System.Drawing.Point(174, 103)
        Me.RcvSigTestMode2.MaxDropDownItems = 10
        Me.RcvSigTestMode2.Name = "RcvSigTestMode2"
        Me.RcvSigTestMode2.Size = New System.Drawing.Size(75, 21)
        Me.RcvSigTestMode2.TabIndex = 47
        Me.RcvSigTestMode2.ValuesToDiscard = Nothing
        Me.RcvSigTestMode2.ValuesToKeep = Nothing
        Me.RcvSigTestMode2.valrevexDisableText = False
        Me.RcvSigTestMode2.valrevexDpAdditionalValue = Nothing
        Me.RcvSigTestMode2.valrevexDpMax = 0
        Me.RcvSigTestMode2.valrevexDpMin = 0
        Me.RcvSigTestMode2.valrevexDpName = "RcvSigTestMode"
        Me.RcvSigTestMode2.valrevexGrpIndex = 2
        '
        'XmtSigTestMode1
        '
        Me.XmtSigTestMode1.BackColor = System.Drawing.SystemColors.Window
        Me.XmtSigTestMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode1.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode1.Location = New System.Drawing.Point(94, 78)
        Me.XmtSigTestMode1.MaxDropDownItems = 10
        Me.XmtSigTestMode1.Name = "XmtSigTestMode1"
        Me.XmtSigTestMode1.Size = New System.Drawing.Size(75, 21)
        Me.XmtSigTestMode1.TabIndex = 43
        Me.XmtSigTestMode1.ValuesToDiscard = Nothing
        Me.XmtSigTestMode1.ValuesToKeep = Nothing
        Me.XmtSigTestMode1.valrevexDisableText = False
        Me.XmtSigTestMode1.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode1.valrevexDpMax = 0
        Me.XmtSigTestMode1.valrevexDpMin = 0
        Me.XmtSigTestMode1.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode1.valrevexGrpIndex = 1
        '
        'XmtSigTestMode2
        '
        Me.XmtSigTestMode2.BackColor = System.Drawing.SystemColors.Window
        Me.XmtSigTestMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtSigTestMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtSigTestMode2.ForeColor = System.Drawing.Color.Black
        Me.XmtSigTestMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtSigTestMode2.Location = New System.Drawing.Point(174, 78)
        Me.XmtSigTestMode2.MaxDropDownItems = 10
        Me.XmtSigTestMode2.Name = "XmtSigTestMode2"
        Me.XmtSigTestMode2.Size = New System.Drawing.Size(75, 21)
        Me.XmtSigTestMode2.TabIndex = 44
        Me.XmtSigTestMode2.ValuesToDiscard = Nothing
        Me.XmtSigTestMode2.ValuesToKeep = Nothing
        Me.XmtSigTestMode2.valrevexDisableText = False
        Me.XmtSigTestMode2.valrevexDpAdditionalValue = Nothing
        Me.XmtSigTestMode2.valrevexDpMax = 0
        Me.XmtSigTestMode2.valrevexDpMin = 0
        Me.XmtSigTestMode2.valrevexDpName = "XmtSigTestMode"
        Me.XmtSigTestMode2.valrevexGrpIndex = 2
        '
        'lblXmtSigTestMode
        '
        Me.lblXmtSigTestMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtSigTestMode.Location = New System.Drawing.Point(7, 78)
        Me.lblXmtSigTestMode.Name = "lblXmtSigTestMode"
        Me.lblXmtSigTestMode.Size = New System.Drawing.Size(113, 21)
        Me.lblXmtSigTestMode.TabIndex = 42
        Me.lblXmtSigTestMode.Text = "XMT Signaling"
        Me.lblXmtSigTestMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtSigTestMode.valrevexDpName = "XmtSigTestMode"
        Me.lblXmtSigTestMode.valrevexGrpIndex = 1
        '
        'lblRcvSigTestMode
        '
        Me.lblRcvSigTestMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvSigTestMode.Location = New System.Drawing.Point(7, 103)
        Me.lblRcvSigTestMode.Name = "lblRcvSigTestMode"
        Me.lblRcvSigTestMode.Size = New System.Drawing.Size(113, 21)
        Me.lblRcvSigTestMode.TabIndex = 45
        Me.lblRcvSigTestMode.Text = "RCV Signaling"
        Me.lblRcvSigTestMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvSigTestMode.valrevexDpName = "RcvSigTestMode"
        Me.lblRcvSigTestMode.valrevexGrpIndex = 1
        '
        'clrSigTest
        '
        Me.clrSigTest.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrSigTest.BackColor = System.Drawing.SystemColors.Control
        Me.clrSigTest.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrSigTest.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold)
        Me.clrSigTest.ForeColor = System.Drawing.Color.Black
        Me.clrSigTest.Location = New System.Drawing.Point(7, 78)
        Me.clrSigTest.Name = "clrSigTest"
        Me.clrSigTest.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrSigTest.Size = New System.Drawing.Size(242, 46)
        Me.clrSigTest.TabIndex = 530
        Me.clrSigTest.Text = "CLICK TO CLEAR FALSE TEST MODES"
        Me.clrSigTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrSigTest.UseVisualStyleBackColor = False
        Me.clrSigTest.valrevexAllowCheckedWhenDisabled = False
        Me.clrSigTest.valrevexDisableBackColor = False
        Me.clrSigTest.valrevexDisableText = False
        Me.clrSigTest.valrevexDpName = "ClrSignallingTest"
        Me.clrSigTest.valrevexGrpIndex = 1
        Me.clrSigTest.Visible = False
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.Color.Wheat
        Me.Loopback.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.Location = New System.Drawing.Point(94, 53)
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(75, 21)
        Me.Loopback.TabIndex = 532
        Me.Loopback.Text = "Digital"
        Me.Loopback.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Loopback.Visible = False
        '
        'Loopback2
        '
        Me.Loopback2.BackColor = System.Drawing.Color.Wheat
        Me.Loopback2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Loopback2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback2.ForeColor = System.Drawing.Color.Black
        Me.Loopback2.Location = New System.Drawing.Point(174, 53)
        Me.Loopback2.Name = "Loopback2"
        Me.Loopback2.Size = New System.Drawing.Size(75, 21)
        Me.Loopback2.TabIndex = 533
        Me.Loopback2.Text = "Digital"
        Me.Loopback2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Loopback2.Visible = False
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(7, 53)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(113, 21)
        Me.lblLoopback.TabIndex = 39
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'grbSignallingSetup
        '
        Me.grbSignallingSetup.Controls.Add(Me.SignallingType)
        Me.grbSignallingSetup.Controls.Add(Me.lblSignallingType)
        Me.grbSignallingSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSignallingSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingSetup.Location = New System.Drawing.Point(8, 48)
        Me.grbSignallingSetup.Name = "grbSignallingSetup"
        Me.grbSignallingSetup.Size = New System.Drawing.Size(240, 57)
        Me.grbSignallingSetup.TabIndex = 6
        Me.grbSignallingSetup.TabStop = False
        Me.grbSignallingSetup.Text = " Signaling Setup"
        '
        'SignallingType
        '
        Me.SignallingType.BackColor = System.Drawing.SystemColors.Window
        Me.SignallingType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SignallingType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignallingType.ForeColor = System.Drawing.Color.Black
        Me.SignallingType.FormatToType = valrevexComboBox.FormatType.None
        Me.SignallingType.Location = New System.Drawing.Point(108, 28)
        Me.SignallingType.MaxDropDownItems = 10
        Me.SignallingType.Name = "SignallingType"
        Me.SignallingType.Size = New System.Drawing.Size(122, 21)
        Me.SignallingType.TabIndex = 8
        Me.SignallingType.ValuesToDiscard = Nothing
        Me.SignallingType.ValuesToKeep = Nothing
        Me.SignallingType.valrevexDisableText = False
        Me.SignallingType.valrevexDpAdditionalValue = Nothing
        Me.SignallingType.valrevexDpMax = 0
        Me.SignallingType.valrevexDpMin = 0
        Me.SignallingType.valrevexDpName = "SignallingType"
        Me.SignallingType.valrevexGrpIndex = 1
        Me.SignallingType.valrevexSpareGroupIndex = 2
        '
        'lblSignallingType
        '
        Me.lblSignallingType.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignallingType.Location = New System.Drawing.Point(7, 28)
        Me.lblSignallingType.Name = "lblSignallingType"
        Me.lblSignallingType.Size = New System.Drawing.Size(145, 21)
        Me.lblSignallingType.TabIndex = 7
        Me.lblSignallingType.Text = "E&&M Signaling"
        Me.lblSignallingType.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignallingType.valrevexDpName = "SignallingType"
        Me.lblSignallingType.valrevexGrpIndex = 1
        '
        'grbSignallingMonitor
        '
        Me.grbSignallingMonitor.Controls.Add(Me.E_Status2)
        Me.grbSignallingMonitor.Controls.Add(Me.lblCh2M)
        Me.grbSignallingMonitor.Controls.Add(Me.lblCh1M)
        Me.grbSignallingMonitor.Controls.Add(Me.M_Status2)
        Me.grbSignallingMonitor.Controls.Add(Me.E_Status1)
        Me.grbSignallingMonitor.Controls.Add(Me.M_Status1)
        Me.grbSignallingMonitor.Controls.Add(Me.lblM_Status)
        Me.grbSignallingMonitor.Controls.Add(Me.lblE_Status)
        Me.grbSignallingMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSignallingMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSignallingMonitor.Location = New System.Drawing.Point(256, 152)
        Me.grbSignallingMonitor.Name = "grbSignallingMonitor"
        Me.grbSignallingMonitor.Size = New System.Drawing.Size(256, 82)
        Me.grbSignallingMonitor.TabIndex = 48
        Me.grbSignallingMonitor.TabStop = False
        Me.grbSignallingMonitor.Text = " Signaling Monitor"
        '
        'E_Status2
        '
        Me.E_Status2.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status2.ForeColor = System.Drawing.Color.Black
        Me.E_Status2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.E_Status2.Location = New System.Drawing.Point(174, 29)
        Me.E_Status2.Name = "E_Status2"
        Me.E_Status2.Size = New System.Drawing.Size(75, 21)
        Me.E_Status2.TabIndex = 53
        Me.E_Status2.Text = "-"
        Me.E_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status2.valrevexDisableBackColor = False
        Me.E_Status2.valrevexDisableText = False
        Me.E_Status2.valrevexDpName = "E_Status"
        Me.E_Status2.valrevexGrpIndex = 2
        '
        'lblCh2M
        '
        Me.lblCh2M.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh2M.Location = New System.Drawing.Point(174, 12)
        Me.lblCh2M.Name = "lblCh2M"
        Me.lblCh2M.Size = New System.Drawing.Size(75, 16)
        Me.lblCh2M.TabIndex = 50
        Me.lblCh2M.Text = "Ch B"
        Me.lblCh2M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCh1M
        '
        Me.lblCh1M.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCh1M.Location = New System.Drawing.Point(94, 12)
        Me.lblCh1M.Name = "lblCh1M"
        Me.lblCh1M.Size = New System.Drawing.Size(75, 16)
        Me.lblCh1M.TabIndex = 49
        Me.lblCh1M.Text = "Ch A"
        Me.lblCh1M.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'M_Status2
        '
        Me.M_Status2.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status2.ForeColor = System.Drawing.Color.Black
        Me.M_Status2.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.M_Status2.Location = New System.Drawing.Point(174, 53)
        Me.M_Status2.Name = "M_Status2"
        Me.M_Status2.Size = New System.Drawing.Size(75, 21)
        Me.M_Status2.TabIndex = 56
        Me.M_Status2.Text = "-"
        Me.M_Status2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status2.valrevexDisableBackColor = False
        Me.M_Status2.valrevexDisableText = False
        Me.M_Status2.valrevexDpName = "M_Status"
        Me.M_Status2.valrevexGrpIndex = 2
        '
        'E_Status1
        '
        Me.E_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status1.ForeColor = System.Drawing.Color.Black
        Me.E_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.E_Status1.Location = New System.Drawing.Point(94, 29)
        Me.E_Status1.Name = "E_Status1"
        Me.E_Status1.Size = New System.Drawing.Size(75, 21)
        Me.E_Status1.TabIndex = 52
        Me.E_Status1.Text = "-"
        Me.E_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status1.valrevexDisableBackColor = False
        Me.E_Status1.valrevexDisableText = False
        Me.E_Status1.valrevexDpName = "E_Status"
        Me.E_Status1.valrevexGrpIndex = 1
        '
        'M_Status1
        '
        Me.M_Status1.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status1.ForeColor = System.Drawing.Color.Black
        Me.M_Status1.FormatToType = valrevexLabel.FormatType.Hexadecimal
        Me.M_Status1.Location = New System.Drawing.Point(94, 53)
        Me.M_Status1.Name = "M_Status1"
        Me.M_Status1.Size = New System.Drawing.Size(75, 21)
        Me.M_Status1.TabIndex = 55
        Me.M_Status1.Text = "-"
        Me.M_Status1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status1.valrevexDisableBackColor = False
        Me.M_Status1.valrevexDisableText = False
        Me.M_Status1.valrevexDpName = "M_Status"
        Me.M_Status1.valrevexGrpIndex = 1
        '
        'lblM_Status
        '
        Me.lblM_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status.Location = New System.Drawing.Point(7, 53)
        Me.lblM_Status.Name = "lblM_Status"
        Me.lblM_Status.Size = New System.Drawing.Size(97, 21)
        Me.lblM_Status.TabIndex = 54
        Me.lblM_Status.Text = "M Lead"
        Me.lblM_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status.valrevexDpName = "M_Status"
        Me.lblM_Status.valrevexGrpIndex = 1
        '
        'lblE_Status
        '
        Me.lblE_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status.Location = New System.Drawing.Point(7, 29)
        Me.lblE_Status.Name = "lblE_Status"
        Me.lblE_Status.Size = New System.Drawing.Size(97, 21)
        Me.lblE_Status.TabIndex = 51
        Me.lblE_Status.Text = "E Lead"
        Me.lblE_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status.valrevexDpName = "E_Status"
        Me.lblE_Status.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(94, 43)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(154, 21)
        Me.UnitTemperature.TabIndex = 61
        Me.UnitTemperature.Text = "-"
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        Me.UnitTemperature.valrevexSpareGroupIndex = 2
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 43)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(97, 21)
        Me.lblUnitTemperature.TabIndex = 60
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel1)
        Me.grbChannelSetup.Controls.Add(Me.Channel2)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel2)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel1)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 0)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(240, 44)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'grbBC96Setup
        '
        Me.grbBC96Setup.Controls.Add(Me.Addressable)
        Me.grbBC96Setup.Controls.Add(Me.MyAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblMyAddress)
        Me.grbBC96Setup.Controls.Add(Me.RcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.FarAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblRcvdAddress)
        Me.grbBC96Setup.Controls.Add(Me.lblFarAddress)
        Me.grbBC96Setup.Enabled = False
        Me.grbBC96Setup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBC96Setup.Location = New System.Drawing.Point(8, 184)
        Me.grbBC96Setup.Name = "grbBC96Setup"
        Me.grbBC96Setup.Size = New System.Drawing.Size(240, 105)
        Me.grbBC96Setup.TabIndex = 18
        Me.grbBC96Setup.TabStop = False
        Me.grbBC96Setup.Text = " Circuit Address Setup"
        '
        'Addressable
        '
        Me.Addressable.BackColor = System.Drawing.SystemColors.Window
        Me.Addressable.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Addressable.Enabled = False
        Me.Addressable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Addressable.ForeColor = System.Drawing.Color.Black
        Me.Addressable.Location = New System.Drawing.Point(7, 16)
        Me.Addressable.Name = "Addressable"
        Me.Addressable.Size = New System.Drawing.Size(170, 21)
        Me.Addressable.TabIndex = 19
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
        Me.MyAddress.Enabled = False
        Me.MyAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MyAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.MyAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.MyAddress.Location = New System.Drawing.Point(163, 38)
        Me.MyAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.MyAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.MyAddress.Name = "MyAddress"
        Me.MyAddress.ReadOnly = True
        Me.MyAddress.Size = New System.Drawing.Size(68, 21)
        Me.MyAddress.TabIndex = 21
        Me.MyAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.MyAddress.valrevexDisableText = True
        Me.MyAddress.valrevexDpMax = 4095
        Me.MyAddress.valrevexDpMin = 1
        Me.MyAddress.valrevexDpName = "MyAddress"
        Me.MyAddress.valrevexGrpIndex = 1
        '
        'lblMyAddress
        '
        Me.lblMyAddress.Enabled = False
        Me.lblMyAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyAddress.Location = New System.Drawing.Point(7, 38)
        Me.lblMyAddress.Name = "lblMyAddress"
        Me.lblMyAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblMyAddress.TabIndex = 20
        Me.lblMyAddress.Text = "Transmit Address"
        Me.lblMyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyAddress.valrevexDpName = "MyAddress"
        Me.lblMyAddress.valrevexGrpIndex = 1
        '
        'RcvdAddress
        '
        Me.RcvdAddress.BackColor = System.Drawing.SystemColors.Control
        Me.RcvdAddress.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.RcvdAddress.Enabled = False
        Me.RcvdAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvdAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvdAddress.FormatToType = valrevexLabel.FormatType.None
        Me.RcvdAddress.Location = New System.Drawing.Point(163, 80)
        Me.RcvdAddress.Name = "RcvdAddress"
        Me.RcvdAddress.Size = New System.Drawing.Size(68, 21)
        Me.RcvdAddress.TabIndex = 25
        Me.RcvdAddress.Text = "-"
        Me.RcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.RcvdAddress.valrevexDisableBackColor = True
        Me.RcvdAddress.valrevexDisableText = True
        Me.RcvdAddress.valrevexDpName = "RcvdAddress"
        Me.RcvdAddress.valrevexGrpIndex = 1
        '
        'FarAddress
        '
        Me.FarAddress.BackColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Enabled = False
        Me.FarAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarAddress.ForeColor = System.Drawing.SystemColors.Control
        Me.FarAddress.Increment = New Decimal(New Integer() {0, 0, 0, 0})
        Me.FarAddress.Location = New System.Drawing.Point(163, 59)
        Me.FarAddress.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.FarAddress.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.FarAddress.Name = "FarAddress"
        Me.FarAddress.ReadOnly = True
        Me.FarAddress.Size = New System.Drawing.Size(68, 21)
        Me.FarAddress.TabIndex = 23
        Me.FarAddress.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.FarAddress.valrevexDisableText = True
        Me.FarAddress.valrevexDpMax = 4095
        Me.FarAddress.valrevexDpMin = 1
        Me.FarAddress.valrevexDpName = "FarAddress"
        Me.FarAddress.valrevexGrpIndex = 1
        '
        'lblRcvdAddress
        '
        Me.lblRcvdAddress.Enabled = False
        Me.lblRcvdAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvdAddress.Location = New System.Drawing.Point(7, 80)
        Me.lblRcvdAddress.Name = "lblRcvdAddress"
        Me.lblRcvdAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblRcvdAddress.TabIndex = 24
        Me.lblRcvdAddress.Text = "Received Address"
        Me.lblRcvdAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvdAddress.valrevexDpName = "RcvdAddress"
        Me.lblRcvdAddress.valrevexGrpIndex = 1
        '
        'lblFarAddress
        '
        Me.lblFarAddress.Enabled = False
        Me.lblFarAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 59)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(185, 21)
        Me.lblFarAddress.TabIndex = 22
        Me.lblFarAddress.Text = "Expected Address"
        Me.lblFarAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarAddress.valrevexDpName = "FarAddress"
        Me.lblFarAddress.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.UnitStatus)
        Me.grbMonitor.Controls.Add(Me.lblUnitStatus)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(256, 261)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(256, 72)
        Me.grbMonitor.TabIndex = 57
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = " Unit Monitor"
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(94, 19)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(154, 21)
        Me.UnitStatus.TabIndex = 59
        Me.UnitStatus.Text = "-"
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "UnitStatus"
        Me.UnitStatus.valrevexGrpIndex = 1
        Me.UnitStatus.valrevexSpareGroupIndex = 2
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 19)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(97, 21)
        Me.lblUnitStatus.TabIndex = 58
        Me.lblUnitStatus.Text = "Unit Status"
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "UnitStatus"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.grbMonitor)
        Me.MainPanel.Controls.Add(Me.grbBC96Setup)
        Me.MainPanel.Controls.Add(Me.grbChannelSetup)
        Me.MainPanel.Controls.Add(Me.grbSignallingMonitor)
        Me.MainPanel.Controls.Add(Me.grbSignallingSetup)
        Me.MainPanel.Controls.Add(Me.grbVFSetup)
        Me.MainPanel.Controls.Add(Me.grbAddress)
        Me.MainPanel.Controls.Add(Me.grbTestSetup)
        Me.MainPanel.Location = New System.Drawing.Point(0, 24)
        Me.MainPanel.Name = "MainPanel"
        Me.MainPanel.Size = New System.Drawing.Size(520, 340)
        Me.MainPanel.TabIndex = 22
        '
        '_4WVF
        '
        Me.Controls.Add(Me.MainPanel)
        Me.Name = "_4WVF"
        Me.Size = New System.Drawing.Size(520, 416)
        Me.Controls.SetChildIndex(Me.MainPanel, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RcvLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbAddress.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTestSetup.ResumeLayout(False)
        Me.grbSignallingSetup.ResumeLayout(False)
        Me.grbSignallingMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbBC96Setup.ResumeLayout(False)
        CType(Me.MyAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FarAddress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMonitor.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
