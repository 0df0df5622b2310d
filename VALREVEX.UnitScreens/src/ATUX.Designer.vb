Partial Public Class ATUX
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbStatus As System.Windows.Forms.GroupBox
    Friend WithEvents TestStatus4 As valrevexLabel
    Friend WithEvents TestStatus3 As valrevexLabel
    Friend WithEvents TestStatus2 As valrevexLabel
    Friend WithEvents TestStatus1 As valrevexLabel
    Friend WithEvents lblTestStatus As valrevexHeader
    Friend WithEvents lblCCT4s As System.Windows.Forms.Label
    Friend WithEvents lblCCT3s As System.Windows.Forms.Label
    Friend WithEvents lblCCT2s As System.Windows.Forms.Label
    Friend WithEvents lblCCT1s As System.Windows.Forms.Label
    Friend WithEvents TripStatus As valrevexHeader
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents grbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents grbBC96AddressSetup As System.Windows.Forms.GroupBox
    Friend WithEvents XmtBC96 As valrevexSpinBoxInt
    Friend WithEvents lblXmtBC96 As valrevexHeader
    Friend WithEvents grbTimers As System.Windows.Forms.GroupBox
    Friend WithEvents TimerMode4 As valrevexComboBox
    Friend WithEvents TimerMode3 As valrevexComboBox
    Friend WithEvents TimerMode2 As valrevexComboBox
    Friend WithEvents TimerMode1 As valrevexComboBox
    Friend WithEvents lblCCT4t As System.Windows.Forms.Label
    Friend WithEvents lblCCT3t As System.Windows.Forms.Label
    Friend WithEvents lblCCT2t As System.Windows.Forms.Label
    Friend WithEvents lblCCT1t As System.Windows.Forms.Label
    Friend WithEvents AtoD4 As valrevexLabel
    Friend WithEvents AtoD3 As valrevexLabel
    Friend WithEvents AtoD2 As valrevexLabel
    Friend WithEvents AtoD1 As valrevexLabel
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexHeader

    'Required by the Component Designer
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.grbStatus = New System.Windows.Forms.GroupBox
        Me.TestStatus4 = New valrevexLabel
        Me.TestStatus3 = New valrevexLabel
        Me.TestStatus2 = New valrevexLabel
        Me.TestStatus1 = New valrevexLabel
        Me.AtoD4 = New valrevexLabel
        Me.AtoD3 = New valrevexLabel
        Me.AtoD2 = New valrevexLabel
        Me.AtoD1 = New valrevexLabel
        Me.lblTestStatus = New valrevexHeader
        Me.lblCCT4s = New System.Windows.Forms.Label
        Me.lblCCT3s = New System.Windows.Forms.Label
        Me.lblCCT2s = New System.Windows.Forms.Label
        Me.lblCCT1s = New System.Windows.Forms.Label
        Me.TripStatus = New valrevexHeader
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox
        Me.Channel = New valrevexComboBox
        Me.lblChannel = New valrevexHeader
        Me.grbMonitor = New System.Windows.Forms.GroupBox
        Me.ValrevexLabel1 = New valrevexLabel
        Me.ValrevexHeader1 = New valrevexHeader
        Me.UnitTemperature = New valrevexLabel
        Me.lblUnitTemperature = New valrevexHeader
        Me.grbBC96AddressSetup = New System.Windows.Forms.GroupBox
        Me.XmtBC96 = New valrevexSpinBoxInt
        Me.lblXmtBC96 = New valrevexHeader
        Me.grbTimers = New System.Windows.Forms.GroupBox
        Me.TimerMode4 = New valrevexComboBox
        Me.TimerMode3 = New valrevexComboBox
        Me.TimerMode2 = New valrevexComboBox
        Me.TimerMode1 = New valrevexComboBox
        Me.lblCCT4t = New System.Windows.Forms.Label
        Me.lblCCT3t = New System.Windows.Forms.Label
        Me.lblCCT2t = New System.Windows.Forms.Label
        Me.lblCCT1t = New System.Windows.Forms.Label
        Me.grbStatus.SuspendLayout()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbMonitor.SuspendLayout()
        Me.grbBC96AddressSetup.SuspendLayout()
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbTimers.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "ATU-XMT (86461)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(16, 328)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(472, 48)
        '
        'grbStatus
        '
        Me.grbStatus.Controls.Add(Me.TestStatus4)
        Me.grbStatus.Controls.Add(Me.TestStatus3)
        Me.grbStatus.Controls.Add(Me.TestStatus2)
        Me.grbStatus.Controls.Add(Me.TestStatus1)
        Me.grbStatus.Controls.Add(Me.AtoD4)
        Me.grbStatus.Controls.Add(Me.AtoD3)
        Me.grbStatus.Controls.Add(Me.AtoD2)
        Me.grbStatus.Controls.Add(Me.AtoD1)
        Me.grbStatus.Controls.Add(Me.lblTestStatus)
        Me.grbStatus.Controls.Add(Me.lblCCT4s)
        Me.grbStatus.Controls.Add(Me.lblCCT3s)
        Me.grbStatus.Controls.Add(Me.lblCCT2s)
        Me.grbStatus.Controls.Add(Me.lblCCT1s)
        Me.grbStatus.Controls.Add(Me.TripStatus)
        Me.grbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbStatus.Location = New System.Drawing.Point(240, 177)
        Me.grbStatus.Name = "grbStatus"
        Me.grbStatus.Size = New System.Drawing.Size(248, 136)
        Me.grbStatus.TabIndex = 21
        Me.grbStatus.TabStop = False
        Me.grbStatus.Text = " Telemetry Monitor"
        '
        'TestStatus4
        '
        Me.TestStatus4.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus4.ForeColor = System.Drawing.Color.Black
        Me.TestStatus4.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus4.Location = New System.Drawing.Point(176, 104)
        Me.TestStatus4.Name = "TestStatus4"
        Me.TestStatus4.Size = New System.Drawing.Size(64, 21)
        Me.TestStatus4.TabIndex = 35
        Me.TestStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus4.valrevexDisableBackColor = False
        Me.TestStatus4.valrevexDisableText = False
        Me.TestStatus4.valrevexDpName = "Fuses3and4"
        Me.TestStatus4.valrevexGrpIndex = 1
        '
        'TestStatus3
        '
        Me.TestStatus3.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus3.ForeColor = System.Drawing.Color.Black
        Me.TestStatus3.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus3.Location = New System.Drawing.Point(176, 80)
        Me.TestStatus3.Name = "TestStatus3"
        Me.TestStatus3.Size = New System.Drawing.Size(64, 21)
        Me.TestStatus3.TabIndex = 32
        Me.TestStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus3.valrevexDisableBackColor = False
        Me.TestStatus3.valrevexDisableText = False
        Me.TestStatus3.valrevexDpName = "Fuses3and4"
        Me.TestStatus3.valrevexGrpIndex = 1
        '
        'TestStatus2
        '
        Me.TestStatus2.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus2.ForeColor = System.Drawing.Color.Black
        Me.TestStatus2.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus2.Location = New System.Drawing.Point(176, 56)
        Me.TestStatus2.Name = "TestStatus2"
        Me.TestStatus2.Size = New System.Drawing.Size(64, 21)
        Me.TestStatus2.TabIndex = 29
        Me.TestStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus2.valrevexDisableBackColor = False
        Me.TestStatus2.valrevexDisableText = False
        Me.TestStatus2.valrevexDpName = "Fuses1and2"
        Me.TestStatus2.valrevexGrpIndex = 1
        '
        'TestStatus1
        '
        Me.TestStatus1.BackColor = System.Drawing.SystemColors.Control
        Me.TestStatus1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TestStatus1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TestStatus1.ForeColor = System.Drawing.Color.Black
        Me.TestStatus1.FormatToType = valrevexLabel.FormatType.None
        Me.TestStatus1.Location = New System.Drawing.Point(176, 32)
        Me.TestStatus1.Name = "TestStatus1"
        Me.TestStatus1.Size = New System.Drawing.Size(64, 21)
        Me.TestStatus1.TabIndex = 26
        Me.TestStatus1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TestStatus1.valrevexDisableBackColor = False
        Me.TestStatus1.valrevexDisableText = False
        Me.TestStatus1.valrevexDpName = "Fuses1and2"
        Me.TestStatus1.valrevexGrpIndex = 1
        '
        'AtoD4
        '
        Me.AtoD4.BackColor = System.Drawing.SystemColors.Control
        Me.AtoD4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtoD4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtoD4.ForeColor = System.Drawing.Color.Black
        Me.AtoD4.FormatToType = valrevexLabel.FormatType.None
        Me.AtoD4.Location = New System.Drawing.Point(80, 104)
        Me.AtoD4.Name = "AtoD4"
        Me.AtoD4.Size = New System.Drawing.Size(90, 21)
        Me.AtoD4.TabIndex = 34
        Me.AtoD4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtoD4.valrevexDisableBackColor = False
        Me.AtoD4.valrevexDisableText = False
        Me.AtoD4.valrevexDpName = "AtoD4"
        Me.AtoD4.valrevexGrpIndex = 1
        '
        'AtoD3
        '
        Me.AtoD3.BackColor = System.Drawing.SystemColors.Control
        Me.AtoD3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtoD3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtoD3.ForeColor = System.Drawing.Color.Black
        Me.AtoD3.FormatToType = valrevexLabel.FormatType.None
        Me.AtoD3.Location = New System.Drawing.Point(80, 80)
        Me.AtoD3.Name = "AtoD3"
        Me.AtoD3.Size = New System.Drawing.Size(90, 21)
        Me.AtoD3.TabIndex = 31
        Me.AtoD3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtoD3.valrevexDisableBackColor = False
        Me.AtoD3.valrevexDisableText = False
        Me.AtoD3.valrevexDpName = "AtoD3"
        Me.AtoD3.valrevexGrpIndex = 1
        '
        'AtoD2
        '
        Me.AtoD2.BackColor = System.Drawing.SystemColors.Control
        Me.AtoD2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtoD2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtoD2.ForeColor = System.Drawing.Color.Black
        Me.AtoD2.FormatToType = valrevexLabel.FormatType.None
        Me.AtoD2.Location = New System.Drawing.Point(80, 56)
        Me.AtoD2.Name = "AtoD2"
        Me.AtoD2.Size = New System.Drawing.Size(90, 21)
        Me.AtoD2.TabIndex = 28
        Me.AtoD2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtoD2.valrevexDisableBackColor = False
        Me.AtoD2.valrevexDisableText = False
        Me.AtoD2.valrevexDpName = "AtoD2"
        Me.AtoD2.valrevexGrpIndex = 1
        '
        'AtoD1
        '
        Me.AtoD1.BackColor = System.Drawing.SystemColors.Control
        Me.AtoD1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.AtoD1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AtoD1.ForeColor = System.Drawing.Color.Black
        Me.AtoD1.FormatToType = valrevexLabel.FormatType.None
        Me.AtoD1.Location = New System.Drawing.Point(80, 32)
        Me.AtoD1.Name = "AtoD1"
        Me.AtoD1.Size = New System.Drawing.Size(90, 21)
        Me.AtoD1.TabIndex = 25
        Me.AtoD1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AtoD1.valrevexDisableBackColor = False
        Me.AtoD1.valrevexDisableText = False
        Me.AtoD1.valrevexDpName = "AtoD1"
        Me.AtoD1.valrevexGrpIndex = 1
        '
        'lblTestStatus
        '
        Me.lblTestStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTestStatus.Location = New System.Drawing.Point(176, 16)
        Me.lblTestStatus.Name = "lblTestStatus"
        Me.lblTestStatus.Size = New System.Drawing.Size(64, 16)
        Me.lblTestStatus.TabIndex = 23
        Me.lblTestStatus.Text = "Fuses"
        Me.lblTestStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTestStatus.valrevexDpName = "TestStatus"
        Me.lblTestStatus.valrevexGrpIndex = 1
        '
        'lblCCT4s
        '
        Me.lblCCT4s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4s.Location = New System.Drawing.Point(7, 104)
        Me.lblCCT4s.Name = "lblCCT4s"
        Me.lblCCT4s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT4s.TabIndex = 33
        Me.lblCCT4s.Text = "Circuit 4"
        Me.lblCCT4s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3s
        '
        Me.lblCCT3s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3s.Location = New System.Drawing.Point(7, 80)
        Me.lblCCT3s.Name = "lblCCT3s"
        Me.lblCCT3s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT3s.TabIndex = 30
        Me.lblCCT3s.Text = "Circuit 3"
        Me.lblCCT3s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2s
        '
        Me.lblCCT2s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2s.Location = New System.Drawing.Point(7, 56)
        Me.lblCCT2s.Name = "lblCCT2s"
        Me.lblCCT2s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT2s.TabIndex = 27
        Me.lblCCT2s.Text = "Circuit 2"
        Me.lblCCT2s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1s
        '
        Me.lblCCT1s.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1s.Location = New System.Drawing.Point(7, 32)
        Me.lblCCT1s.Name = "lblCCT1s"
        Me.lblCCT1s.Size = New System.Drawing.Size(81, 21)
        Me.lblCCT1s.TabIndex = 24
        Me.lblCCT1s.Text = "Circuit 1"
        Me.lblCCT1s.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TripStatus
        '
        Me.TripStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TripStatus.Location = New System.Drawing.Point(80, 16)
        Me.TripStatus.Name = "TripStatus"
        Me.TripStatus.Size = New System.Drawing.Size(90, 16)
        Me.TripStatus.TabIndex = 22
        Me.TripStatus.Text = "Input"
        Me.TripStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TripStatus.valrevexDpName = "TripStatus"
        Me.TripStatus.valrevexGrpIndex = 1
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbChannelSetup.Location = New System.Drawing.Point(16, 28)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(208, 58)
        Me.grbChannelSetup.TabIndex = 1
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.Channel.ItemHeight = 13
        Me.Channel.Location = New System.Drawing.Point(120, 24)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 3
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
        Me.lblChannel.Size = New System.Drawing.Size(121, 21)
        Me.lblChannel.TabIndex = 2
        Me.lblChannel.Text = "Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbMonitor
        '
        Me.grbMonitor.Controls.Add(Me.ValrevexLabel1)
        Me.grbMonitor.Controls.Add(Me.ValrevexHeader1)
        Me.grbMonitor.Controls.Add(Me.UnitTemperature)
        Me.grbMonitor.Controls.Add(Me.lblUnitTemperature)
        Me.grbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbMonitor.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.grbMonitor.Location = New System.Drawing.Point(16, 240)
        Me.grbMonitor.Name = "grbMonitor"
        Me.grbMonitor.Size = New System.Drawing.Size(208, 72)
        Me.grbMonitor.TabIndex = 7
        Me.grbMonitor.TabStop = False
        Me.grbMonitor.Text = " Unit Monitor"
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(120, 41)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(80, 21)
        Me.ValrevexLabel1.TabIndex = 11
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "UnitTemperature"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(7, 41)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(110, 21)
        Me.ValrevexHeader1.TabIndex = 10
        Me.ValrevexHeader1.Text = "Temperature"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "UnitTemperature"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(120, 18)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(80, 21)
        Me.UnitTemperature.TabIndex = 9
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitStatus"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 18)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(110, 21)
        Me.lblUnitTemperature.TabIndex = 8
        Me.lblUnitTemperature.Text = "Unit Status"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitStatus"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'grbBC96AddressSetup
        '
        Me.grbBC96AddressSetup.Controls.Add(Me.XmtBC96)
        Me.grbBC96AddressSetup.Controls.Add(Me.lblXmtBC96)
        Me.grbBC96AddressSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbBC96AddressSetup.Location = New System.Drawing.Point(16, 95)
        Me.grbBC96AddressSetup.Name = "grbBC96AddressSetup"
        Me.grbBC96AddressSetup.Size = New System.Drawing.Size(208, 57)
        Me.grbBC96AddressSetup.TabIndex = 4
        Me.grbBC96AddressSetup.TabStop = False
        Me.grbBC96AddressSetup.Text = " BC96 Address"
        '
        'XmtBC96
        '
        Me.XmtBC96.BackColor = System.Drawing.SystemColors.Window
        Me.XmtBC96.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.XmtBC96.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtBC96.ForeColor = System.Drawing.Color.Black
        Me.XmtBC96.Location = New System.Drawing.Point(120, 24)
        Me.XmtBC96.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtBC96.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtBC96.Name = "XmtBC96"
        Me.XmtBC96.Size = New System.Drawing.Size(80, 21)
        Me.XmtBC96.TabIndex = 6
        Me.XmtBC96.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtBC96.valrevexDpMax = 4095
        Me.XmtBC96.valrevexDpMin = 1
        Me.XmtBC96.valrevexDpName = "XmtBC96"
        Me.XmtBC96.valrevexGrpIndex = 1
        '
        'lblXmtBC96
        '
        Me.lblXmtBC96.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtBC96.Location = New System.Drawing.Point(8, 24)
        Me.lblXmtBC96.Name = "lblXmtBC96"
        Me.lblXmtBC96.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtBC96.TabIndex = 5
        Me.lblXmtBC96.Text = "Transmit Address"
        Me.lblXmtBC96.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtBC96.valrevexDpName = "XmtBC96"
        Me.lblXmtBC96.valrevexGrpIndex = 1
        '
        'grbTimers
        '
        Me.grbTimers.Controls.Add(Me.TimerMode4)
        Me.grbTimers.Controls.Add(Me.TimerMode3)
        Me.grbTimers.Controls.Add(Me.TimerMode2)
        Me.grbTimers.Controls.Add(Me.TimerMode1)
        Me.grbTimers.Controls.Add(Me.lblCCT4t)
        Me.grbTimers.Controls.Add(Me.lblCCT3t)
        Me.grbTimers.Controls.Add(Me.lblCCT2t)
        Me.grbTimers.Controls.Add(Me.lblCCT1t)
        Me.grbTimers.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTimers.ImeMode = System.Windows.Forms.ImeMode.[NoControl]
        Me.grbTimers.Location = New System.Drawing.Point(240, 28)
        Me.grbTimers.Name = "grbTimers"
        Me.grbTimers.Size = New System.Drawing.Size(248, 124)
        Me.grbTimers.TabIndex = 12
        Me.grbTimers.TabStop = False
        Me.grbTimers.Text = " Input Range"
        '
        'TimerMode4
        '
        Me.TimerMode4.BackColor = System.Drawing.SystemColors.Window
        Me.TimerMode4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TimerMode4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TimerMode4.ForeColor = System.Drawing.Color.Black
        Me.TimerMode4.FormatToType = valrevexComboBox.FormatType.None
        Me.TimerMode4.ItemHeight = 13
        Me.TimerMode4.Location = New System.Drawing.Point(112, 94)
        Me.TimerMode4.MaxDropDownItems = 15
        Me.TimerMode4.Name = "TimerMode4"
        Me.TimerMode4.Size = New System.Drawing.Size(130, 21)
        Me.TimerMode4.TabIndex = 20
        Me.TimerMode4.valrevexDisableText = False
        Me.TimerMode4.valrevexDpAdditionalValue = Nothing
        Me.TimerMode4.valrevexDpMax = 0
        Me.TimerMode4.valrevexDpMin = 0
        Me.TimerMode4.valrevexDpName = "InRange4"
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
        Me.TimerMode3.Location = New System.Drawing.Point(112, 71)
        Me.TimerMode3.MaxDropDownItems = 15
        Me.TimerMode3.Name = "TimerMode3"
        Me.TimerMode3.Size = New System.Drawing.Size(130, 21)
        Me.TimerMode3.TabIndex = 18
        Me.TimerMode3.valrevexDisableText = False
        Me.TimerMode3.valrevexDpAdditionalValue = Nothing
        Me.TimerMode3.valrevexDpMax = 0
        Me.TimerMode3.valrevexDpMin = 0
        Me.TimerMode3.valrevexDpName = "InRange3"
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
        Me.TimerMode2.Location = New System.Drawing.Point(112, 48)
        Me.TimerMode2.MaxDropDownItems = 15
        Me.TimerMode2.Name = "TimerMode2"
        Me.TimerMode2.Size = New System.Drawing.Size(130, 21)
        Me.TimerMode2.TabIndex = 16
        Me.TimerMode2.valrevexDisableText = False
        Me.TimerMode2.valrevexDpAdditionalValue = Nothing
        Me.TimerMode2.valrevexDpMax = 0
        Me.TimerMode2.valrevexDpMin = 0
        Me.TimerMode2.valrevexDpName = "InRange2"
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
        Me.TimerMode1.Location = New System.Drawing.Point(112, 25)
        Me.TimerMode1.MaxDropDownItems = 15
        Me.TimerMode1.Name = "TimerMode1"
        Me.TimerMode1.Size = New System.Drawing.Size(130, 21)
        Me.TimerMode1.TabIndex = 14
        Me.TimerMode1.valrevexDisableText = False
        Me.TimerMode1.valrevexDpAdditionalValue = Nothing
        Me.TimerMode1.valrevexDpMax = 0
        Me.TimerMode1.valrevexDpMin = 0
        Me.TimerMode1.valrevexDpName = "InRange1"
        Me.TimerMode1.valrevexGrpIndex = 1
        '
        'lblCCT4t
        '
        Me.lblCCT4t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT4t.Location = New System.Drawing.Point(7, 94)
        Me.lblCCT4t.Name = "lblCCT4t"
        Me.lblCCT4t.Size = New System.Drawing.Size(113, 21)
        Me.lblCCT4t.TabIndex = 19
        Me.lblCCT4t.Text = "Circuit 4"
        Me.lblCCT4t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT3t
        '
        Me.lblCCT3t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT3t.Location = New System.Drawing.Point(7, 71)
        Me.lblCCT3t.Name = "lblCCT3t"
        Me.lblCCT3t.Size = New System.Drawing.Size(113, 21)
        Me.lblCCT3t.TabIndex = 17
        Me.lblCCT3t.Text = "Circuit 3"
        Me.lblCCT3t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT2t
        '
        Me.lblCCT2t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT2t.Location = New System.Drawing.Point(7, 48)
        Me.lblCCT2t.Name = "lblCCT2t"
        Me.lblCCT2t.Size = New System.Drawing.Size(113, 21)
        Me.lblCCT2t.TabIndex = 15
        Me.lblCCT2t.Text = "Circuit 2"
        Me.lblCCT2t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblCCT1t
        '
        Me.lblCCT1t.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCCT1t.Location = New System.Drawing.Point(7, 25)
        Me.lblCCT1t.Name = "lblCCT1t"
        Me.lblCCT1t.Size = New System.Drawing.Size(113, 21)
        Me.lblCCT1t.TabIndex = 13
        Me.lblCCT1t.Text = "Circuit 1"
        Me.lblCCT1t.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ATUX
        '
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbMonitor)
        Me.Controls.Add(Me.grbBC96AddressSetup)
        Me.Controls.Add(Me.grbTimers)
        Me.Controls.Add(Me.grbStatus)
        Me.Name = "ATUX"
        Me.Size = New System.Drawing.Size(500, 382)
        Me.Controls.SetChildIndex(Me.grbStatus, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbTimers, 0)
        Me.Controls.SetChildIndex(Me.grbBC96AddressSetup, 0)
        Me.Controls.SetChildIndex(Me.grbMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.grbStatus.ResumeLayout(False)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbMonitor.ResumeLayout(False)
        Me.grbBC96AddressSetup.ResumeLayout(False)
        CType(Me.XmtBC96, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbTimers.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
