Option Strict Off
Option Explicit On

Partial Class ATUR
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexSpinBoxInt1 As valrevexSpinBoxInt
    Friend WithEvents ValrevexHeader2 As valrevexHeader
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents LinkStatus As valrevexLabel
    Friend WithEvents lblLinkStatus As valrevexHeader
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents ValrevexHeader6 As valrevexHeader
    Friend WithEvents grbStatus As System.Windows.Forms.GroupBox
    Friend WithEvents TestStatus4 As valrevexLabel
    Friend WithEvents TestStatus3 As valrevexLabel
    Friend WithEvents TestStatus2 As valrevexLabel
    Friend WithEvents TestStatus1 As valrevexLabel
    Friend WithEvents TripStatus4 As valrevexLabel
    Friend WithEvents TripStatus3 As valrevexLabel
    Friend WithEvents TripStatus2 As valrevexLabel
    Friend WithEvents TripStatus1 As valrevexLabel
    Friend WithEvents lblTestStatus As valrevexHeader
    Friend WithEvents lblCCT4s As System.Windows.Forms.Label
    Friend WithEvents lblCCT3s As System.Windows.Forms.Label
    Friend WithEvents lblCCT2s As System.Windows.Forms.Label
    Friend WithEvents lblCCT1s As System.Windows.Forms.Label
    Friend WithEvents TripStatus As valrevexHeader
    Friend WithEvents grbTimers As System.Windows.Forms.GroupBox
    Friend WithEvents TimerMode4 As valrevexComboBox
    Friend WithEvents TimerMode3 As valrevexComboBox
    Friend WithEvents TimerMode2 As valrevexComboBox
    Friend WithEvents TimerMode1 As valrevexComboBox
    Friend WithEvents lblCCT4t As System.Windows.Forms.Label
    Friend WithEvents lblCCT3t As System.Windows.Forms.Label
    Friend WithEvents lblCCT2t As System.Windows.Forms.Label
    Friend WithEvents lblCCT1t As System.Windows.Forms.Label
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents ValrevexLabel5 As valrevexLabel
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ActualRcvdBC96 As valrevexLabel
    Friend WithEvents lblActualRcvdBC96 As valrevexHeader
    Friend WithEvents AIS As valrevexLabel

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox()
        Me.ActualRcvdBC96 = New valrevexLabel()
        Me.ValrevexSpinBoxInt1 = New valrevexSpinBoxInt()
        Me.lblActualRcvdBC96 = New valrevexHeader()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.AIS = New valrevexLabel()
        Me.grbMonitor = New System.Windows.Forms.GroupBox()
        Me.LinkStatus = New valrevexLabel()
        Me.lblLinkStatus = New valrevexHeader()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexHeader6 = New valrevexHeader()
        Me.grbStatus = New System.Windows.Forms.GroupBox()
        Me.TestStatus4 = New valrevexLabel()
        Me.TestStatus3 = New valrevexLabel()
        Me.TestStatus2 = New valrevexLabel()
        Me.TestStatus1 = New valrevexLabel()
        Me.TripStatus4 = New valrevexLabel()
        Me.TripStatus3 = New valrevexLabel()
        Me.TripStatus2 = New valrevexLabel()
        Me.TripStatus1 = New valrevexLabel()
        Me.lblTestStatus = New valrevexHeader()
        Me.lblCCT4s = New System.Windows.Forms.Label()
        Me.lblCCT3s = New System.Windows.Forms.Label()
        Me.lblCCT2s = New System.Windows.Forms.Label()
        Me.lblCCT1s = New System.Windows.Forms.Label()
        Me.TripStatus = New valrevexHeader()
        Me.grbTimers = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.ValrevexLabel3 = New valrevexLabel()
        Me.ValrevexLabel4 = New valrevexLabel()
        Me.ValrevexLabel5 = New valrevexLabel()
        Me.ValrevexHeader3 = New valrevexHeader()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.TimerMode4 = New valrevexComboBox()
        Me.TimerMode3 = New valrevexComboBox()
        Me.TimerMode2 = New valrevexComboBox()
        Me.TimerMode1 = New valrevexComboBox()
        Me.lblCCT4t = New System.Windows.Forms.Label()
        Me.lblCCT3t = New System.Windows.Forms.Label()
        Me.lblCCT2t = New System.Windows.Forms.Label()
        Me.lblCCT1t = New System.Windows.Forms.Label()
        Me.grbBC96AddressSetup.SuspendLayout()
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbMonitor.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbStatus.SuspendLayout()
        Me.grbTimers.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "ATU-RCV (86462)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 330)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(483, 48)
        '
        'grbBC96AddressSetup
        '
        Me.grbBC96AddressSetup.Controls.Add(Me.ActualRcvdBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.ValrevexSpinBoxInt1)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblActualRcvdBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.ValrevexHeader2)
        Me.grbBC96AddressSetup.Controls.Add(Me.AIS)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(8, 98)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(216, 73)
        Me.grbBC96AddressSetup.TabIndex = 4
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address"
        '
        'ActualRcvdBC96
        '
        Me.ActualRcvdBC96.BackColor = System.Drawing.SystemColors.Control
        Me.ActualRcvdBC96.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ActualRcvdBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActualRcvdBC96.ForeColor = System.Drawing.Color.Black
        Me.ActualRcvdBC96.FormatToType = valrevexLabel.FormatType.None
        Me.ActualRcvdBC96.Location = New System.Drawing.Point(120, 43)
        Me.ActualRcvdBC96.Name = "ActualRcvdBC96"
        Me.ActualRcvdBC96.Size = New System.Drawing.Size(88, 21)
        Me.ActualRcvdBC96.TabIndex = 8
        Me.ActualRcvdBC96.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ActualRcvdBC96.valrevexDisableBackColor = False
        Me.ActualRcvdBC96.valrevexDisableText = False
        Me.ActualRcvdBC96.valrevexDpName = "ActualRcvdBC96"
        Me.ActualRcvdBC96.valrevexGrpIndex = 1
        '
        'ValrevexSpinBoxInt1
        '
        Me.ValrevexSpinBoxInt1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexSpinBoxInt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexSpinBoxInt1.Location = New System.Drawing.Point(120, 21)
        Me.ValrevexSpinBoxInt1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt1.Name = "ValrevexSpinBoxInt1"
        Me.ValrevexSpinBoxInt1.Size = New System.Drawing.Size(88, 21)
        Me.ValrevexSpinBoxInt1.TabIndex = 6
        Me.ValrevexSpinBoxInt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ValrevexSpinBoxInt1.valrevexDpMax = 4095
        Me.ValrevexSpinBoxInt1.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt1.valrevexDpName = "ExpectedRcvBC96"
        Me.ValrevexSpinBoxInt1.valrevexGrpIndex = 1
        '
        'lblActualRcvdBC96
        '
        Me.lblActualRcvdBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblActualRcvdBC96.Location = New System.Drawing.Point(7, 43)
        Me.lblActualRcvdBC96.Name = "lblActualRcvdBC96"
        Me.lblActualRcvdBC96.Size = New System.Drawing.Size(111, 21)
        Me.lblActualRcvdBC96.TabIndex = 7
        Me.lblActualRcvdBC96.Text = "Received Address"
        Me.lblActualRcvdBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblActualRcvdBC96.valrevexDpName = "ActualRcvdBC96"
        Me.lblActualRcvdBC96.valrevexGrpIndex = 1
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(7, 21)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader2.TabIndex = 5
        Me.ValrevexHeader2.Text = "Expected Address"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader2.valrevexDpName = "ExpectedRcvBC96"
        Me.ValrevexHeader2.valrevexGrpIndex = 1
        '
        'AIS
        '
        Me.AIS.BackColor = System.Drawing.SystemColors.Control
        Me.AIS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AIS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AIS.ForeColor = System.Drawing.Color.Black
        Me.AIS.FormatToType = valrevexLabel.FormatType.None
        Me.AIS.Location = New System.Drawing.Point(120, 43)
        Me.AIS.Name = "AIS"
        Me.AIS.Size = New System.Drawing.Size(88, 21)
        Me.AIS.TabIndex = 24
        Me.AIS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AIS.valrevexDisableBackColor = False
        Me.AIS.valrevexDisableText = False
        Me.AIS.valrevexDpName = "AIS"
        Me.AIS.valrevexGrpIndex = 1
        Me.AIS.Visible = False
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.LinkStatus)
        Me.grbMonitor.Controls.Add(Me.lblLinkStatus)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbMonitor.Location = New System.Drawing.Point(8, 247)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(216, 72)
        Me.grbMonitor.TabIndex = 9
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = " Unit Monitor"
        '
        'LinkStatus
        '
        Me.LinkStatus.BackColor = System.Drawing.SystemColors.Control
        Me.LinkStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LinkStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinkStatus.ForeColor = System.Drawing.Color.Black
        Me.LinkStatus.FormatToType = valrevexLabel.FormatType.None
        Me.LinkStatus.Location = New System.Drawing.Point(120, 15)
        Me.LinkStatus.Name = "LinkStatus"
        Me.LinkStatus.Size = New System.Drawing.Size(88, 21)
        Me.LinkStatus.TabIndex = 11
        Me.LinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LinkStatus.valrevexDisableBackColor = False
        Me.LinkStatus.valrevexDisableText = False
        Me.LinkStatus.valrevexDpName = "UnitStatus"
        Me.LinkStatus.valrevexGrpIndex = 1
        '
        'lblLinkStatus
        '
        Me.lblLinkStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLinkStatus.Location = New System.Drawing.Point(7, 15)
        Me.lblLinkStatus.Name = "lblLinkStatus"
        Me.lblLinkStatus.Size = New System.Drawing.Size(111, 21)
        Me.lblLinkStatus.TabIndex = 10
        Me.lblLinkStatus.Text = "Unit Status"
        Me.lblLinkStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLinkStatus.valrevexDpName = "UnitStatus"
        Me.lblLinkStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 39)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 21)
        Me.UnitTemperature.TabIndex = 13
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 39)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(111, 21)
        Me.lblUnitTemperature.TabIndex = 12
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.ValrevexComboBox1)
        Me.grbChannelSetup.Controls.Add(Me.ValrevexHeader6)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(216, 48)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(120, 20)
        Me.ValrevexComboBox1.MaxDropDownItems = 26
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(88, 21)
        Me.ValrevexComboBox1.TabIndex = 3
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox1.valrevexDpFillType = 1
        Me.ValrevexComboBox1.valrevexDpMax = 24
        Me.ValrevexComboBox1.valrevexDpMin = 1
        Me.ValrevexComboBox1.valrevexDpName = "Channel"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexHeader6
        '
        Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader6.Location = New System.Drawing.Point(7, 20)
        Me.ValrevexHeader6.Name = "ValrevexHeader6"
        Me.ValrevexHeader6.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader6.TabIndex = 2
        Me.ValrevexHeader6.Text = "Channel"
        Me.ValrevexHeader6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader6.valrevexDpName = "Channel"
        Me.ValrevexHeader6.valrevexGrpIndex = 1
        '
        'grbStatus
        '
        Me.grbStatus.Controls.Add(Me.TestStatus4)
        Me.grbStatus.Controls.Add(Me.TestStatus3)
        Me.grbStatus.Controls.Add(Me.TestStatus2)
        Me.grbStatus.Controls.Add(Me.TestStatus1)
        Me.grbStatus.Controls.Add(Me.TripStatus4)
        Me.grbStatus.Controls.Add(Me.TripStatus3)
        Me.grbStatus.Controls.Add(Me.TripStatus2)
        Me.grbStatus.Controls.Add(Me.TripStatus1)
        Me.grbStatus.Controls.Add(Me.lblTestStatus)
        Me.grbStatus.Controls.Add(Me.lblCCT4s)
        Me.grbStatus.Controls.Add(Me.lblCCT3s)
        Me.grbStatus.Controls.Add(Me.lblCCT2s)
        Me.grbStatus.Controls.Add(Me.lblCCT1s)
        Me.grbStatus.Controls.Add(Me.TripStatus)
        Me.grbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatus.Location = New System.Drawing.Point(232, 175)
        Me.grbStatus.Name = "grbStatus"
        Me.grbStatus.Size = New System.Drawing.Size(260, 144)
        Me.grbStatus.TabIndex = 29
        Me.grbStatus.TabStop = False
        Me.grbStatus.Text = " Remote Telemetry Monitor"
        '
        'TestStatus4
        '
        Me.TestStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus4.ForeColor = System.Drawing.Color.Black
        Me.TestStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus4.Location = New System.Drawing.Point(148, 112)
        Me.TestStatus4.Name = "TestStatus4"
        Me.TestStatus4.Size = New System.Drawing.Size(104, 21)
        Me.TestStatus4.TabIndex = 43
        Me.TestStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus4.valrevexDisableBackColor = False
        Me.TestStatus4.valrevexDisableText = False
        Me.TestStatus4.valrevexDpArrayIndex = 3
        Me.TestStatus4.valrevexDpName = "InputRangeRemote"
        Me.TestStatus4.valrevexGrpIndex = 1
        '
        'TestStatus3
        '
        Me.TestStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus3.ForeColor = System.Drawing.Color.Black
        Me.TestStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus3.Location = New System.Drawing.Point(148, 88)
        Me.TestStatus3.Name = "TestStatus3"
        Me.TestStatus3.Size = New System.Drawing.Size(104, 21)
        Me.TestStatus3.TabIndex = 40
        Me.TestStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus3.valrevexDisableBackColor = False
        Me.TestStatus3.valrevexDisableText = False
        Me.TestStatus3.valrevexDpArrayIndex = 2
        Me.TestStatus3.valrevexDpName = "InputRangeRemote"
        Me.TestStatus3.valrevexGrpIndex = 1
        '
        'TestStatus2
        '
        Me.TestStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus2.ForeColor = System.Drawing.Color.Black
        Me.TestStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus2.Location = New System.Drawing.Point(148, 64)
        Me.TestStatus2.Name = "TestStatus2"
        Me.TestStatus2.Size = New System.Drawing.Size(104, 21)
        Me.TestStatus2.TabIndex = 37
        Me.TestStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus2.valrevexDisableBackColor = False
        Me.TestStatus2.valrevexDisableText = False
        Me.TestStatus2.valrevexDpArrayIndex = 1
        Me.TestStatus2.valrevexDpName = "InputRangeRemote"
        Me.TestStatus2.valrevexGrpIndex = 1
        '
        'TestStatus1
        '
        Me.TestStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus1.ForeColor = System.Drawing.Color.Black
        Me.TestStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus1.Location = New System.Drawing.Point(148, 40)
        Me.TestStatus1.Name = "TestStatus1"
        Me.TestStatus1.Size = New System.Drawing.Size(104, 21)
        Me.TestStatus1.TabIndex = 34
        Me.TestStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus1.valrevexDisableBackColor = False
        Me.TestStatus1.valrevexDisableText = False
        Me.TestStatus1.valrevexDpName = "InputRangeRemote"
        Me.TestStatus1.valrevexGrpIndex = 1
        '
        'TripStatus4
        '
        Me.TripStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus4.ForeColor = System.Drawing.Color.Black
        Me.TripStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus4.Location = New System.Drawing.Point(58, 112)
        Me.TripStatus4.Name = "TripStatus4"
        Me.TripStatus4.Size = New System.Drawing.Size(85, 21)
        Me.TripStatus4.TabIndex = 42
        Me.TripStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus4.valrevexDisableBackColor = False
        Me.TripStatus4.valrevexDisableText = False
        Me.TripStatus4.valrevexDpName = "AtoD4"
        Me.TripStatus4.valrevexGrpIndex = 1
        '
        'TripStatus3
        '
        Me.TripStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus3.ForeColor = System.Drawing.Color.Black
        Me.TripStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus3.Location = New System.Drawing.Point(58, 88)
        Me.TripStatus3.Name = "TripStatus3"
        Me.TripStatus3.Size = New System.Drawing.Size(85, 21)
        Me.TripStatus3.TabIndex = 39
        Me.TripStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus3.valrevexDisableBackColor = False
        Me.TripStatus3.valrevexDisableText = False
        Me.TripStatus3.valrevexDpName = "AtoD3"
        Me.TripStatus3.valrevexGrpIndex = 1
        '
        'TripStatus2
        '
        Me.TripStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus2.ForeColor = System.Drawing.Color.Black
        Me.TripStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus2.Location = New System.Drawing.Point(58, 64)
        Me.TripStatus2.Name = "TripStatus2"
        Me.TripStatus2.Size = New System.Drawing.Size(85, 21)
        Me.TripStatus2.TabIndex = 36
        Me.TripStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus2.valrevexDisableBackColor = False
        Me.TripStatus2.valrevexDisableText = False
        Me.TripStatus2.valrevexDpName = "AtoD2"
        Me.TripStatus2.valrevexGrpIndex = 1
        '
        'TripStatus1
        '
        Me.TripStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.TripStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TripStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus1.ForeColor = System.Drawing.Color.Black
        Me.TripStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.TripStatus1.Location = New System.Drawing.Point(58, 40)
        Me.TripStatus1.Name = "TripStatus1"
        Me.TripStatus1.Size = New System.Drawing.Size(85, 21)
        Me.TripStatus1.TabIndex = 33
        Me.TripStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus1.valrevexDisableBackColor = False
        Me.TripStatus1.valrevexDisableText = False
        Me.TripStatus1.valrevexDpName = "AtoD1"
        Me.TripStatus1.valrevexGrpIndex = 1
        '
        'lblTestStatus
        '
        Me.lblTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestStatus.Location = New System.Drawing.Point(147, 24)
        Me.lblTestStatus.Name = "lblTestStatus"
        Me.lblTestStatus.Size = New System.Drawing.Size(104, 16)
        Me.lblTestStatus.TabIndex = 31
        Me.lblTestStatus.Text = "Range"
        Me.lblTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTestStatus.valrevexDpName = "InputRangeRemote"
        Me.lblTestStatus.valrevexGrpIndex = 1
        '
        'lblCCT4s
        '
        Me.lblCCT4s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4s.Location = New System.Drawing.Point(7, 112)
        Me.lblCCT4s.Name = "lblCCT4s"
        Me.lblCCT4s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT4s.TabIndex = 41
        Me.lblCCT4s.Text = "Circuit 4"
        Me.lblCCT4s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3s
        '
        Me.lblCCT3s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3s.Location = New System.Drawing.Point(7, 88)
        Me.lblCCT3s.Name = "lblCCT3s"
        Me.lblCCT3s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT3s.TabIndex = 38
        Me.lblCCT3s.Text = "Circuit 3"
        Me.lblCCT3s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2s
        '
        Me.lblCCT2s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2s.Location = New System.Drawing.Point(7, 64)
        Me.lblCCT2s.Name = "lblCCT2s"
        Me.lblCCT2s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT2s.TabIndex = 35
        Me.lblCCT2s.Text = "Circuit 2"
        Me.lblCCT2s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1s
        '
        Me.lblCCT1s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1s.Location = New System.Drawing.Point(7, 40)
        Me.lblCCT1s.Name = "lblCCT1s"
        Me.lblCCT1s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT1s.TabIndex = 32
        Me.lblCCT1s.Text = "Circuit 1"
        Me.lblCCT1s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TripStatus
        '
        Me.TripStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus.Location = New System.Drawing.Point(59, 24)
        Me.TripStatus.Name = "TripStatus"
        Me.TripStatus.Size = New System.Drawing.Size(85, 16)
        Me.TripStatus.TabIndex = 30
        Me.TripStatus.Text = "Input"
        Me.TripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus.valrevexDpName = "InputRangeRemote"
        Me.TripStatus.valrevexGrpIndex = 1
        '
        'grbTimers
        '
        Me.grbTimers.Controls.Add(Me.ValrevexLabel2)
        Me.grbTimers.Controls.Add(Me.ValrevexLabel3)
        Me.grbTimers.Controls.Add(Me.ValrevexLabel4)
        Me.grbTimers.Controls.Add(Me.ValrevexLabel5)
        Me.grbTimers.Controls.Add(Me.ValrevexHeader3)
        Me.grbTimers.Controls.Add(Me.ValrevexHeader4)
        Me.grbTimers.Controls.Add(Me.TimerMode4)
        Me.grbTimers.Controls.Add(Me.TimerMode3)
        Me.grbTimers.Controls.Add(Me.TimerMode2)
        Me.grbTimers.Controls.Add(Me.TimerMode1)
        Me.grbTimers.Controls.Add(Me.lblCCT4t)
        Me.grbTimers.Controls.Add(Me.lblCCT3t)
        Me.grbTimers.Controls.Add(Me.lblCCT2t)
        Me.grbTimers.Controls.Add(Me.lblCCT1t)
        Me.grbTimers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTimers.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTimers.Location = New System.Drawing.Point(232, 27)
        Me.grbTimers.Name = "grbTimers"
        Me.grbTimers.Size = New System.Drawing.Size(260, 144)
        Me.grbTimers.TabIndex = 14
        Me.grbTimers.TabStop = False
        Me.grbTimers.Text = " Local Telemetry Monitor"
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(58, 112)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(85, 21)
        Me.ValrevexLabel2.TabIndex = 27
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "DtoA4"
        Me.ValrevexLabel2.valrevexGrpIndex = 1
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(58, 88)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(85, 21)
        Me.ValrevexLabel3.TabIndex = 24
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "DtoA3"
        Me.ValrevexLabel3.valrevexGrpIndex = 1
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel4.Location = New System.Drawing.Point(58, 64)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(85, 21)
        Me.ValrevexLabel4.TabIndex = 21
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "DtoA2"
        Me.ValrevexLabel4.valrevexGrpIndex = 1
        '
        'ValrevexLabel5
        '
        Me.ValrevexLabel5.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel5.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel5.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel5.Location = New System.Drawing.Point(58, 40)
        Me.ValrevexLabel5.Name = "ValrevexLabel5"
        Me.ValrevexLabel5.Size = New System.Drawing.Size(85, 21)
        Me.ValrevexLabel5.TabIndex = 18
        Me.ValrevexLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel5.valrevexDisableBackColor = False
        Me.ValrevexLabel5.valrevexDisableText = False
        Me.ValrevexLabel5.valrevexDpName = "DtoA1"
        Me.ValrevexLabel5.valrevexGrpIndex = 1
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(148, 24)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(100, 16)
        Me.ValrevexHeader3.TabIndex = 16
        Me.ValrevexHeader3.Text = "Range"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader3.valrevexDpName = "OutputRangeLocal"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(58, 24)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(85, 16)
        Me.ValrevexHeader4.TabIndex = 15
        Me.ValrevexHeader4.Text = "Output"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader4.valrevexDpName = "OutputRangeLocal"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'TimerMode4
        '
        Me.TimerMode4.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode4.ForeColor = System.Drawing.Color.Black
        Me.TimerMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode4.ItemHeight = 13
        Me.TimerMode4.Location = New System.Drawing.Point(148, 112)
        Me.TimerMode4.MaxDropDownItems = 15
        Me.TimerMode4.Name = "TimerMode4"
        Me.TimerMode4.Size = New System.Drawing.Size(104, 21)
        Me.TimerMode4.TabIndex = 28
        Me.TimerMode4.valrevexDisableText = False
        Me.TimerMode4.valrevexDpAdditionalValue = Nothing
        Me.TimerMode4.valrevexDpMax = 0
        Me.TimerMode4.valrevexDpMin = 0
        Me.TimerMode4.valrevexDpName = "OutRange4"
        Me.TimerMode4.valrevexGrpIndex = 1
        '
        'TimerMode3
        '
        Me.TimerMode3.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode3.ForeColor = System.Drawing.Color.Black
        Me.TimerMode3.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode3.ItemHeight = 13
        Me.TimerMode3.Location = New System.Drawing.Point(148, 88)
        Me.TimerMode3.MaxDropDownItems = 15
        Me.TimerMode3.Name = "TimerMode3"
        Me.TimerMode3.Size = New System.Drawing.Size(104, 21)
        Me.TimerMode3.TabIndex = 25
        Me.TimerMode3.valrevexDisableText = False
        Me.TimerMode3.valrevexDpAdditionalValue = Nothing
        Me.TimerMode3.valrevexDpMax = 0
        Me.TimerMode3.valrevexDpMin = 0
        Me.TimerMode3.valrevexDpName = "OutRange3"
        Me.TimerMode3.valrevexGrpIndex = 1
        '
        'TimerMode2
        '
        Me.TimerMode2.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode2.ForeColor = System.Drawing.Color.Black
        Me.TimerMode2.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode2.ItemHeight = 13
        Me.TimerMode2.Location = New System.Drawing.Point(148, 64)
        Me.TimerMode2.MaxDropDownItems = 15
        Me.TimerMode2.Name = "TimerMode2"
        Me.TimerMode2.Size = New System.Drawing.Size(104, 21)
        Me.TimerMode2.TabIndex = 22
        Me.TimerMode2.valrevexDisableText = False
        Me.TimerMode2.valrevexDpAdditionalValue = Nothing
        Me.TimerMode2.valrevexDpMax = 0
        Me.TimerMode2.valrevexDpMin = 0
        Me.TimerMode2.valrevexDpName = "OutRange2"
        Me.TimerMode2.valrevexGrpIndex = 1
        '
        'TimerMode1
        '
        Me.TimerMode1.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode1.ForeColor = System.Drawing.Color.Black
        Me.TimerMode1.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode1.ItemHeight = 13
        Me.TimerMode1.Location = New System.Drawing.Point(148, 40)
        Me.TimerMode1.MaxDropDownItems = 15
        Me.TimerMode1.Name = "TimerMode1"
        Me.TimerMode1.Size = New System.Drawing.Size(104, 21)
        Me.TimerMode1.TabIndex = 19
        Me.TimerMode1.valrevexDisableText = False
        Me.TimerMode1.valrevexDpAdditionalValue = Nothing
        Me.TimerMode1.valrevexDpMax = 0
        Me.TimerMode1.valrevexDpMin = 0
        Me.TimerMode1.valrevexDpName = "OutRange1"
        Me.TimerMode1.valrevexGrpIndex = 1
        '
        'lblCCT4t
        '
        Me.lblCCT4t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4t.Location = New System.Drawing.Point(7, 112)
        Me.lblCCT4t.Name = "lblCCT4t"
        Me.lblCCT4t.Size = New System.Drawing.Size(73, 21)
        Me.lblCCT4t.TabIndex = 26
        Me.lblCCT4t.Text = "Circuit 4"
        Me.lblCCT4t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3t
        '
        Me.lblCCT3t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3t.Location = New System.Drawing.Point(7, 88)
        Me.lblCCT3t.Name = "lblCCT3t"
        Me.lblCCT3t.Size = New System.Drawing.Size(73, 21)
        Me.lblCCT3t.TabIndex = 23
        Me.lblCCT3t.Text = "Circuit 3"
        Me.lblCCT3t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2t
        '
        Me.lblCCT2t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2t.Location = New System.Drawing.Point(7, 64)
        Me.lblCCT2t.Name = "lblCCT2t"
        Me.lblCCT2t.Size = New System.Drawing.Size(73, 21)
        Me.lblCCT2t.TabIndex = 20
        Me.lblCCT2t.Text = "Circuit 2"
        Me.lblCCT2t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1t
        '
        Me.lblCCT1t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1t.Location = New System.Drawing.Point(7, 40)
        Me.lblCCT1t.Name = "lblCCT1t"
        Me.lblCCT1t.Size = New System.Drawing.Size(73, 21)
        Me.lblCCT1t.TabIndex = 17
        Me.lblCCT1t.Text = "Circuit 1"
        Me.lblCCT1t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ATUR
        '
        Me.Controls.Add(Me.grbTimers)
        Me.Controls.Add(Me.grbStatus)
        Me.Controls.Add(Me.grbMonitor)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbBC96AddressSetup)
        Me.Name = "ATUR"
        Me.Size = New System.Drawing.Size(500, 382)
        Me.Controls.SetChildIndex(Me.grbBC96AddressSetup, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbStatus, 0)
        Me.Controls.SetChildIndex(Me.grbTimers, 0)
        Me.grbBC96AddressSetup.ResumeLayout(False)
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbMonitor.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbStatus.ResumeLayout(False)
        Me.grbTimers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
