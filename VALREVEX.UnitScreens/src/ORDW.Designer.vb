<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ORDW
    Inherits UnitBaseControl

    'Control esegue l'override del metodo Dispose per pulire l'elenco dei componenti.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Richiesto da Progettazione Windows Form
    Private components As System.ComponentModel.IContainer

    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents M_Status As valrevexLabel
    Friend WithEvents E_Status As valrevexLabel
    Friend WithEvents lblM_Status As valrevexHeader
    Friend WithEvents lblE_Status As valrevexHeader
    Friend WithEvents grbUnitSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Access As valrevexComboBox
    Friend WithEvents Loopback As valrevexComboBox
    Friend WithEvents lblAccess As valrevexHeader
    Friend WithEvents lblLoopback As valrevexHeader
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents RcvLevel As valrevexSpinBoxDec
    Friend WithEvents XmtLevel As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel As valrevexHeader
    Friend WithEvents lblXmtLevel As valrevexHeader
    Friend WithEvents grbDtmfAddress As System.Windows.Forms.GroupBox
    Friend WithEvents lblMyAddress As valrevexHeader
    Friend WithEvents lblFarAddress As valrevexHeader
    Friend WithEvents ValrevexSpinBoxInt1 As valrevexSpinBoxInt
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents grbTalkBattery As System.Windows.Forms.GroupBox
    Friend WithEvents Battery As valrevexComboBox
    Friend WithEvents lblBattery As valrevexHeader
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents lblTimerMode As valrevexHeader
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents XmtAddress As valrevexComboBox
    Friend WithEvents RcvAddress As valrevexComboBox
    Friend WithEvents grbRingBreak As System.Windows.Forms.GroupBox

    'NOTA: la procedura che segue è richiesta da Progettazione Windows Form
    'Può essere modificata in Progettazione Windows Form.  
    'Non modificarla nell'editor del codice.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.ValrevexHeader3 = New valrevexHeader()
        Me.M_Status = New valrevexLabel()
        Me.E_Status = New valrevexLabel()
        Me.lblM_Status = New valrevexHeader()
        Me.lblE_Status = New valrevexHeader()
        Me.grbUnitSetup = New System.Windows.Forms.GroupBox()
        Me.Loopback = New valrevexComboBox()
        Me.lblLoopback = New valrevexHeader()
        Me.ValrevexSpinBoxInt1 = New valrevexSpinBoxInt()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.Access = New valrevexComboBox()
        Me.lblAccess = New valrevexHeader()
        Me.grbVFSetup = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel3 = New valrevexLabel()
        Me.ValrevexLabel4 = New valrevexLabel()
        Me.RcvLevel = New valrevexSpinBoxDec()
        Me.XmtLevel = New valrevexSpinBoxDec()
        Me.lblRcvLevel = New valrevexHeader()
        Me.lblXmtLevel = New valrevexHeader()
        Me.lblTimerMode = New valrevexHeader()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.grbDtmfAddress = New System.Windows.Forms.GroupBox()
        Me.RcvAddress = New valrevexComboBox()
        Me.XmtAddress = New valrevexComboBox()
        Me.lblMyAddress = New valrevexHeader()
        Me.lblFarAddress = New valrevexHeader()
        Me.grbTalkBattery = New System.Windows.Forms.GroupBox()
        Me.Battery = New valrevexComboBox()
        Me.lblBattery = New valrevexHeader()
        Me.grbRingBreak = New System.Windows.Forms.GroupBox()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbUnitSetup.SuspendLayout()
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbDtmfAddress.SuspendLayout()
        Me.grbTalkBattery.SuspendLayout()
        Me.grbRingBreak.SuspendLayout()
        Me.SuspendLayout()
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(8, 32)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(220, 53)
        Me.grbChannelSetup.TabIndex = 32
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.Location = New System.Drawing.Point(140, 22)
        Me.Channel.MaxDropDownItems = 10
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(75, 21)
        Me.Channel.TabIndex = 1
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = ""
        Me.Channel.valrevexDpMax = 0
        Me.Channel.valrevexDpMin = 0
        Me.Channel.valrevexDpName = "Ordw Channel"
        Me.Channel.valrevexGrpIndex = CType(1, Short)
        '
        'lblChannel
        '
        Me.lblChannel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChannel.Location = New System.Drawing.Point(8, 22)
        Me.lblChannel.Name = "lblChannel"
        Me.lblChannel.Size = New System.Drawing.Size(145, 21)
        Me.lblChannel.TabIndex = 0
        Me.lblChannel.Text = "Orderwire Channel"
        Me.lblChannel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblChannel.valrevexDpName = "Ordw Channel"
        Me.lblChannel.valrevexGrpIndex = CType(1, Short)
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel1)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel2)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader3)
        Me.grbUnitMonitor.Controls.Add(Me.M_Status)
        Me.grbUnitMonitor.Controls.Add(Me.E_Status)
        Me.grbUnitMonitor.Controls.Add(Me.lblM_Status)
        Me.grbUnitMonitor.Controls.Add(Me.lblE_Status)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(236, 224)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(256, 106)
        Me.grbUnitMonitor.TabIndex = 31
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Signaling Monitor"
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.Int
        Me.ValrevexLabel1.Location = New System.Drawing.Point(190, 72)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(58, 21)
        Me.ValrevexLabel1.TabIndex = 38
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "Rcv Signal Local"
        Me.ValrevexLabel1.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.Int
        Me.ValrevexLabel2.Location = New System.Drawing.Point(128, 72)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(58, 21)
        Me.ValrevexLabel2.TabIndex = 37
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "Xmt Signal Local"
        Me.ValrevexLabel2.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(7, 72)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(153, 21)
        Me.ValrevexHeader3.TabIndex = 35
        Me.ValrevexHeader3.Text = "Local Phone Status"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "Xmt Signal Local"
        Me.ValrevexHeader3.valrevexGrpIndex = CType(1, Short)
        '
        'M_Status
        '
        Me.M_Status.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status.ForeColor = System.Drawing.Color.Black
        Me.M_Status.FormatToType = valrevexLabel.FormatType.Int
        Me.M_Status.Location = New System.Drawing.Point(128, 48)
        Me.M_Status.Name = "M_Status"
        Me.M_Status.Size = New System.Drawing.Size(120, 21)
        Me.M_Status.TabIndex = 16
        Me.M_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status.valrevexDisableBackColor = False
        Me.M_Status.valrevexDisableText = False
        Me.M_Status.valrevexDpName = "Rcv Signal Dtmf"
        Me.M_Status.valrevexGrpIndex = CType(1, Short)
        '
        'E_Status
        '
        Me.E_Status.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status.ForeColor = System.Drawing.Color.Black
        Me.E_Status.FormatToType = valrevexLabel.FormatType.Int
        Me.E_Status.Location = New System.Drawing.Point(128, 24)
        Me.E_Status.Name = "E_Status"
        Me.E_Status.Size = New System.Drawing.Size(120, 21)
        Me.E_Status.TabIndex = 15
        Me.E_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status.valrevexDisableBackColor = False
        Me.E_Status.valrevexDisableText = False
        Me.E_Status.valrevexDpName = "Xmt Signal Dtmf"
        Me.E_Status.valrevexGrpIndex = CType(1, Short)
        '
        'lblM_Status
        '
        Me.lblM_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status.Location = New System.Drawing.Point(7, 48)
        Me.lblM_Status.Name = "lblM_Status"
        Me.lblM_Status.Size = New System.Drawing.Size(153, 21)
        Me.lblM_Status.TabIndex = 1
        Me.lblM_Status.Text = "Receive DTMF Tone"
        Me.lblM_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status.valrevexDpName = "Rcv Signal Dtmf"
        Me.lblM_Status.valrevexGrpIndex = CType(1, Short)
        '
        'lblE_Status
        '
        Me.lblE_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status.Location = New System.Drawing.Point(7, 24)
        Me.lblE_Status.Name = "lblE_Status"
        Me.lblE_Status.Size = New System.Drawing.Size(153, 21)
        Me.lblE_Status.TabIndex = 0
        Me.lblE_Status.Text = "Transmit DTMF Tone"
        Me.lblE_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status.valrevexDpName = "Xmt Signal Dtmf"
        Me.lblE_Status.valrevexGrpIndex = CType(1, Short)
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(8, 336)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(484, 48)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "Orderwire (86471-01)"
        '
        'grbUnitSetup
        '
        Me.grbUnitSetup.Controls.Add(Me.Loopback)
        Me.grbUnitSetup.Controls.Add(Me.lblLoopback)
        Me.grbUnitSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitSetup.Location = New System.Drawing.Point(236, 136)
        Me.grbUnitSetup.Name = "grbUnitSetup"
        Me.grbUnitSetup.Size = New System.Drawing.Size(256, 60)
        Me.grbUnitSetup.TabIndex = 29
        Me.grbUnitSetup.TabStop = False
        Me.grbUnitSetup.Text = " Test Setup "
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback.Location = New System.Drawing.Point(168, 24)
        Me.Loopback.MaxDropDownItems = 10
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(80, 21)
        Me.Loopback.TabIndex = 1
        Me.Loopback.Text = "-"
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = Nothing
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = CType(1, Short)
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(7, 24)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(169, 21)
        Me.lblLoopback.TabIndex = 0
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexSpinBoxInt1
        '
        Me.ValrevexSpinBoxInt1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexSpinBoxInt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexSpinBoxInt1.Location = New System.Drawing.Point(140, 48)
        Me.ValrevexSpinBoxInt1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt1.Name = "ValrevexSpinBoxInt1"
        Me.ValrevexSpinBoxInt1.Size = New System.Drawing.Size(75, 21)
        Me.ValrevexSpinBoxInt1.TabIndex = 13
        Me.ValrevexSpinBoxInt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ValrevexSpinBoxInt1.valrevexDpMax = 240
        Me.ValrevexSpinBoxInt1.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt1.valrevexDpName = "Ring Duration"
        Me.ValrevexSpinBoxInt1.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 48)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(145, 21)
        Me.ValrevexHeader1.TabIndex = 14
        Me.ValrevexHeader1.Text = "Ringing Duration [sec]"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "Ring Duration"
        Me.ValrevexHeader1.valrevexGrpIndex = CType(1, Short)
        '
        'Access
        '
        Me.Access.BackColor = System.Drawing.SystemColors.Window
        Me.Access.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access.ForeColor = System.Drawing.Color.Black
        Me.Access.FormatToType = valrevexComboBox.FormatType.None
        Me.Access.Location = New System.Drawing.Point(140, 24)
        Me.Access.MaxDropDownItems = 10
        Me.Access.Name = "Access"
        Me.Access.Size = New System.Drawing.Size(75, 21)
        Me.Access.TabIndex = 2
        Me.Access.valrevexDisableText = False
        Me.Access.valrevexDpAdditionalValue = Nothing
        Me.Access.valrevexDpMax = 0
        Me.Access.valrevexDpMin = 0
        Me.Access.valrevexDpName = "Ring Break Mode"
        Me.Access.valrevexGrpIndex = CType(1, Short)
        '
        'lblAccess
        '
        Me.lblAccess.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAccess.Location = New System.Drawing.Point(8, 24)
        Me.lblAccess.Name = "lblAccess"
        Me.lblAccess.Size = New System.Drawing.Size(153, 21)
        Me.lblAccess.TabIndex = 1
        Me.lblAccess.Text = "Ring-Break Mode"
        Me.lblAccess.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAccess.valrevexDpName = "Ring Break Mode"
        Me.lblAccess.valrevexGrpIndex = CType(1, Short)
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.ValrevexLabel3)
        Me.grbVFSetup.Controls.Add(Me.ValrevexLabel4)
        Me.grbVFSetup.Controls.Add(Me.RcvLevel)
        Me.grbVFSetup.Controls.Add(Me.XmtLevel)
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevel)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevel)
        Me.grbVFSetup.Controls.Add(Me.lblTimerMode)
        Me.grbVFSetup.Controls.Add(Me.ValrevexHeader4)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(236, 32)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(256, 80)
        Me.grbVFSetup.TabIndex = 27
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.Int
        Me.ValrevexLabel3.Location = New System.Drawing.Point(168, 29)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(80, 21)
        Me.ValrevexLabel3.TabIndex = 40
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "Xmt Level 4w"
        Me.ValrevexLabel3.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.Int
        Me.ValrevexLabel4.Location = New System.Drawing.Point(168, 53)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(80, 21)
        Me.ValrevexLabel4.TabIndex = 39
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "Rcv Level 4w"
        Me.ValrevexLabel4.valrevexGrpIndex = CType(1, Short)
        '
        'RcvLevel
        '
        Me.RcvLevel.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel.DecimalPlaces = 1
        Me.RcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel.Location = New System.Drawing.Point(93, 53)
        Me.RcvLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel.Name = "RcvLevel"
        Me.RcvLevel.Size = New System.Drawing.Size(70, 21)
        Me.RcvLevel.TabIndex = 4
        Me.RcvLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel.valrevexDisableText = False
        Me.RcvLevel.valrevexDpMax = 5.0!
        Me.RcvLevel.valrevexDpMin = -15.0!
        Me.RcvLevel.valrevexDpName = "Rcv Level 2w"
        Me.RcvLevel.valrevexGrpIndex = CType(1, Short)
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel.DecimalPlaces = 1
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel.Location = New System.Drawing.Point(93, 29)
        Me.XmtLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(70, 21)
        Me.XmtLevel.TabIndex = 3
        Me.XmtLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpMax = 6.0!
        Me.XmtLevel.valrevexDpMin = -14.0!
        Me.XmtLevel.valrevexDpName = "Xmt Level 2w"
        Me.XmtLevel.valrevexGrpIndex = CType(1, Short)
        '
        'lblRcvLevel
        '
        Me.lblRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvLevel.Location = New System.Drawing.Point(7, 53)
        Me.lblRcvLevel.Name = "lblRcvLevel"
        Me.lblRcvLevel.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvLevel.TabIndex = 1
        Me.lblRcvLevel.Text = "Receive Level"
        Me.lblRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel.valrevexDpName = "Rcv Level 2w"
        Me.lblRcvLevel.valrevexGrpIndex = CType(1, Short)
        '
        'lblXmtLevel
        '
        Me.lblXmtLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLevel.Location = New System.Drawing.Point(7, 29)
        Me.lblXmtLevel.Name = "lblXmtLevel"
        Me.lblXmtLevel.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtLevel.TabIndex = 0
        Me.lblXmtLevel.Text = "Transmit Level"
        Me.lblXmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel.valrevexDpName = "Xmt Level 2w"
        Me.lblXmtLevel.valrevexGrpIndex = CType(1, Short)
        '
        'lblTimerMode
        '
        Me.lblTimerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTimerMode.Location = New System.Drawing.Point(93, 12)
        Me.lblTimerMode.Name = "lblTimerMode"
        Me.lblTimerMode.Size = New System.Drawing.Size(70, 16)
        Me.lblTimerMode.TabIndex = 41
        Me.lblTimerMode.Text = "2W"
        Me.lblTimerMode.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTimerMode.valrevexDpName = "TimerMode"
        Me.lblTimerMode.valrevexGrpIndex = CType(1, Short)
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(168, 12)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(80, 16)
        Me.ValrevexHeader4.TabIndex = 42
        Me.ValrevexHeader4.Text = "4W"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexHeader4.valrevexDpName = "TimerMode"
        Me.ValrevexHeader4.valrevexGrpIndex = CType(1, Short)
        '
        'grbDtmfAddress
        '
        Me.grbDtmfAddress.Controls.Add(Me.RcvAddress)
        Me.grbDtmfAddress.Controls.Add(Me.XmtAddress)
        Me.grbDtmfAddress.Controls.Add(Me.lblMyAddress)
        Me.grbDtmfAddress.Controls.Add(Me.lblFarAddress)
        Me.grbDtmfAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbDtmfAddress.Location = New System.Drawing.Point(8, 248)
        Me.grbDtmfAddress.Name = "grbDtmfAddress"
        Me.grbDtmfAddress.Size = New System.Drawing.Size(220, 80)
        Me.grbDtmfAddress.TabIndex = 33
        Me.grbDtmfAddress.TabStop = False
        Me.grbDtmfAddress.Text = "DTMF Address Setup"
        '
        'RcvAddress
        '
        Me.RcvAddress.BackColor = System.Drawing.SystemColors.Window
        Me.RcvAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvAddress.ForeColor = System.Drawing.Color.Black
        Me.RcvAddress.FormatToType = valrevexComboBox.FormatType.None
        Me.RcvAddress.Location = New System.Drawing.Point(140, 48)
        Me.RcvAddress.MaxDropDownItems = 15
        Me.RcvAddress.Name = "RcvAddress"
        Me.RcvAddress.Size = New System.Drawing.Size(75, 21)
        Me.RcvAddress.TabIndex = 14
        Me.RcvAddress.valrevexDisableText = False
        Me.RcvAddress.valrevexDpAdditionalValue = "*"
        Me.RcvAddress.valrevexDpFillType = CType(1, Short)
        Me.RcvAddress.valrevexDpMax = 99
        Me.RcvAddress.valrevexDpMin = 0
        Me.RcvAddress.valrevexDpName = "Rcv Address"
        Me.RcvAddress.valrevexGrpIndex = CType(1, Short)
        '
        'XmtAddress
        '
        Me.XmtAddress.BackColor = System.Drawing.SystemColors.Window
        Me.XmtAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtAddress.ForeColor = System.Drawing.Color.Black
        Me.XmtAddress.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtAddress.Location = New System.Drawing.Point(140, 24)
        Me.XmtAddress.MaxDropDownItems = 15
        Me.XmtAddress.Name = "XmtAddress"
        Me.XmtAddress.Size = New System.Drawing.Size(75, 21)
        Me.XmtAddress.TabIndex = 13
        Me.XmtAddress.valrevexDisableText = False
        Me.XmtAddress.valrevexDpAdditionalValue = ""
        Me.XmtAddress.valrevexDpFillType = CType(1, Short)
        Me.XmtAddress.valrevexDpMax = 99
        Me.XmtAddress.valrevexDpMin = 0
        Me.XmtAddress.valrevexDpName = "Xmt Address"
        Me.XmtAddress.valrevexGrpIndex = CType(1, Short)
        '
        'lblMyAddress
        '
        Me.lblMyAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMyAddress.Location = New System.Drawing.Point(7, 24)
        Me.lblMyAddress.Name = "lblMyAddress"
        Me.lblMyAddress.Size = New System.Drawing.Size(145, 21)
        Me.lblMyAddress.TabIndex = 12
        Me.lblMyAddress.Text = "Local Address"
        Me.lblMyAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblMyAddress.valrevexDpName = "Xmt Address"
        Me.lblMyAddress.valrevexGrpIndex = CType(1, Short)
        '
        'lblFarAddress
        '
        Me.lblFarAddress.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarAddress.Location = New System.Drawing.Point(7, 48)
        Me.lblFarAddress.Name = "lblFarAddress"
        Me.lblFarAddress.Size = New System.Drawing.Size(145, 21)
        Me.lblFarAddress.TabIndex = 8
        Me.lblFarAddress.Text = "Far-End Address"
        Me.lblFarAddress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarAddress.valrevexDpName = "Rcv Address"
        Me.lblFarAddress.valrevexGrpIndex = CType(1, Short)
        '
        'grbTalkBattery
        '
        Me.grbTalkBattery.Controls.Add(Me.Battery)
        Me.grbTalkBattery.Controls.Add(Me.lblBattery)
        Me.grbTalkBattery.Controls.Add(Me.ValrevexSpinBoxInt1)
        Me.grbTalkBattery.Controls.Add(Me.ValrevexHeader1)
        Me.grbTalkBattery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTalkBattery.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTalkBattery.Location = New System.Drawing.Point(8, 160)
        Me.grbTalkBattery.Name = "grbTalkBattery"
        Me.grbTalkBattery.Size = New System.Drawing.Size(220, 80)
        Me.grbTalkBattery.TabIndex = 34
        Me.grbTalkBattery.TabStop = False
        Me.grbTalkBattery.Text = " Talk Battery && Ringing Generator"
        '
        'Battery
        '
        Me.Battery.BackColor = System.Drawing.SystemColors.Window
        Me.Battery.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battery.ForeColor = System.Drawing.Color.Black
        Me.Battery.FormatToType = valrevexComboBox.FormatType.None
        Me.Battery.Location = New System.Drawing.Point(140, 24)
        Me.Battery.MaxDropDownItems = 10
        Me.Battery.Name = "Battery"
        Me.Battery.Size = New System.Drawing.Size(75, 21)
        Me.Battery.TabIndex = 1
        Me.Battery.valrevexDisableText = False
        Me.Battery.valrevexDpAdditionalValue = Nothing
        Me.Battery.valrevexDpMax = 0
        Me.Battery.valrevexDpMin = 0
        Me.Battery.valrevexDpName = "Talk Battery"
        Me.Battery.valrevexGrpIndex = CType(1, Short)
        '
        'lblBattery
        '
        Me.lblBattery.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBattery.Location = New System.Drawing.Point(7, 24)
        Me.lblBattery.Name = "lblBattery"
        Me.lblBattery.Size = New System.Drawing.Size(121, 21)
        Me.lblBattery.TabIndex = 1
        Me.lblBattery.Text = "Talk Battery Voltage"
        Me.lblBattery.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBattery.valrevexDpName = "Talk Battery"
        Me.lblBattery.valrevexGrpIndex = CType(1, Short)
        '
        'grbRingBreak
        '
        Me.grbRingBreak.Controls.Add(Me.Access)
        Me.grbRingBreak.Controls.Add(Me.lblAccess)
        Me.grbRingBreak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbRingBreak.Location = New System.Drawing.Point(8, 96)
        Me.grbRingBreak.Name = "grbRingBreak"
        Me.grbRingBreak.Size = New System.Drawing.Size(220, 53)
        Me.grbRingBreak.TabIndex = 25
        Me.grbRingBreak.TabStop = False
        Me.grbRingBreak.Text = " Ring-Break Setup"
        '
        'ORDW
        '
        Me.Controls.Add(Me.grbTalkBattery)
        Me.Controls.Add(Me.grbDtmfAddress)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.lblHelp)
        Me.Controls.Add(Me.grbUnitSetup)
        Me.Controls.Add(Me.lblUnitName)
        Me.Controls.Add(Me.grbVFSetup)
        Me.Controls.Add(Me.grbRingBreak)
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "ORDW"
        Me.Size = New System.Drawing.Size(500, 400)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbUnitSetup.ResumeLayout(False)
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbDtmfAddress.ResumeLayout(False)
        Me.grbTalkBattery.ResumeLayout(False)
        Me.grbRingBreak.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
