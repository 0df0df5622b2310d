Partial Class PLVF
    Inherits UnitBaseControl

    'Control overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grbChannelSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Channel As valrevexComboBox
    Friend WithEvents lblChannel As VRConfig.valrevexHeader
    Friend WithEvents grbUnitSetup As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexSpinBoxInt1 As valrevexSpinBoxInt
    Friend WithEvents ValrevexHeader1 As VRConfig.valrevexHeader
    Friend WithEvents Access As valrevexComboBox
    Friend WithEvents Loopback As valrevexComboBox
    Friend WithEvents lblAccess As VRConfig.valrevexHeader
    Friend WithEvents lblLoopback As VRConfig.valrevexHeader
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents M_Status As valrevexLabel
    Friend WithEvents E_Status As valrevexLabel
    Friend WithEvents lblM_Status As VRConfig.valrevexHeader
    Friend WithEvents lblE_Status As VRConfig.valrevexHeader
    Friend WithEvents grbVFSetup As System.Windows.Forms.GroupBox
    Friend WithEvents RcvLevel As valrevexSpinBoxDec
    Friend WithEvents XmtLevel As valrevexSpinBoxDec
    Friend WithEvents lblRcvLevel As VRConfig.valrevexHeader
    Friend WithEvents lblXmtLevel As VRConfig.valrevexHeader
    Friend WithEvents grbRingBreak As System.Windows.Forms.GroupBox

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbChannelSetup = New System.Windows.Forms.GroupBox()
        Me.Channel = New valrevexComboBox()
        Me.lblChannel = New VRConfig.valrevexHeader()
        Me.grbUnitSetup = New System.Windows.Forms.GroupBox()
        Me.ValrevexSpinBoxInt1 = New valrevexSpinBoxInt()
        Me.ValrevexHeader1 = New VRConfig.valrevexHeader()
        Me.Loopback = New valrevexComboBox()
        Me.lblLoopback = New VRConfig.valrevexHeader()
        Me.Access = New valrevexComboBox()
        Me.lblAccess = New VRConfig.valrevexHeader()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.M_Status = New valrevexLabel()
        Me.E_Status = New valrevexLabel()
        Me.lblM_Status = New VRConfig.valrevexHeader()
        Me.lblE_Status = New VRConfig.valrevexHeader()
        Me.grbVFSetup = New System.Windows.Forms.GroupBox()
        Me.RcvLevel = New valrevexSpinBoxDec()
        Me.XmtLevel = New valrevexSpinBoxDec()
        Me.lblRcvLevel = New VRConfig.valrevexHeader()
        Me.lblXmtLevel = New VRConfig.valrevexHeader()
        Me.grbRingBreak = New System.Windows.Forms.GroupBox()
        Me.grbChannelSetup.SuspendLayout()
        Me.grbUnitSetup.SuspendLayout()
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbVFSetup.SuspendLayout()
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grbRingBreak.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(17, 280)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(463, 48)
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "4W VF Partyline (86474-02)"
        '
        'grbChannelSetup
        '
        Me.grbChannelSetup.Controls.Add(Me.Channel)
        Me.grbChannelSetup.Controls.Add(Me.lblChannel)
        Me.grbChannelSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbChannelSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbChannelSetup.Location = New System.Drawing.Point(17, 34)
        Me.grbChannelSetup.Name = "grbChannelSetup"
        Me.grbChannelSetup.Size = New System.Drawing.Size(215, 53)
        Me.grbChannelSetup.TabIndex = 41
        Me.grbChannelSetup.TabStop = False
        Me.grbChannelSetup.Text = " Channel Setup"
        '
        'Channel
        '
        Me.Channel.BackColor = System.Drawing.SystemColors.Window
        Me.Channel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Channel.ForeColor = System.Drawing.Color.Black
        Me.Channel.FormatToType = valrevexComboBox.FormatType.None
        Me.Channel.Location = New System.Drawing.Point(128, 22)
        Me.Channel.MaxDropDownItems = 26
        Me.Channel.Name = "Channel"
        Me.Channel.Size = New System.Drawing.Size(80, 21)
        Me.Channel.TabIndex = 1
        Me.Channel.valrevexDisableText = False
        Me.Channel.valrevexDpAdditionalValue = "-"
        Me.Channel.valrevexDpFillType = 1
        Me.Channel.valrevexDpMax = 7
        Me.Channel.valrevexDpMin = 1
        Me.Channel.valrevexDpName = "Channel"
        Me.Channel.valrevexGrpIndex = 1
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
        Me.lblChannel.valrevexDpName = "Channel"
        Me.lblChannel.valrevexGrpIndex = 1
        '
        'grbUnitSetup
        '
        Me.grbUnitSetup.Controls.Add(Me.ValrevexSpinBoxInt1)
        Me.grbUnitSetup.Controls.Add(Me.ValrevexHeader1)
        Me.grbUnitSetup.Controls.Add(Me.Loopback)
        Me.grbUnitSetup.Controls.Add(Me.lblLoopback)
        Me.grbUnitSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitSetup.Location = New System.Drawing.Point(240, 34)
        Me.grbUnitSetup.Name = "grbUnitSetup"
        Me.grbUnitSetup.Size = New System.Drawing.Size(239, 80)
        Me.grbUnitSetup.TabIndex = 38
        Me.grbUnitSetup.TabStop = False
        Me.grbUnitSetup.Text = " Test Setup "
        '
        'ValrevexSpinBoxInt1
        '
        Me.ValrevexSpinBoxInt1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexSpinBoxInt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexSpinBoxInt1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexSpinBoxInt1.Location = New System.Drawing.Point(152, 48)
        Me.ValrevexSpinBoxInt1.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.ValrevexSpinBoxInt1.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.ValrevexSpinBoxInt1.Name = "ValrevexSpinBoxInt1"
        Me.ValrevexSpinBoxInt1.Size = New System.Drawing.Size(80, 21)
        Me.ValrevexSpinBoxInt1.TabIndex = 13
        Me.ValrevexSpinBoxInt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.ValrevexSpinBoxInt1.valrevexDpMax = 240
        Me.ValrevexSpinBoxInt1.valrevexDpMin = 1
        Me.ValrevexSpinBoxInt1.valrevexDpName = "Ring Duration"
        Me.ValrevexSpinBoxInt1.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader1.Location = New System.Drawing.Point(7, 48)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(145, 21)
        Me.ValrevexHeader1.TabIndex = 14
        Me.ValrevexHeader1.Text = "Path Test Time  [sec]"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "Ring Duration"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = valrevexComboBox.FormatType.None
        Me.Loopback.Location = New System.Drawing.Point(152, 24)
        Me.Loopback.MaxDropDownItems = 10
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(80, 21)
        Me.Loopback.TabIndex = 1
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = Nothing
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(8, 24)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(153, 21)
        Me.lblLoopback.TabIndex = 0
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'Access
        '
        Me.Access.BackColor = System.Drawing.SystemColors.Window
        Me.Access.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Access.ForeColor = System.Drawing.Color.Black
        Me.Access.FormatToType = valrevexComboBox.FormatType.None
        Me.Access.Location = New System.Drawing.Point(128, 24)
        Me.Access.MaxDropDownItems = 10
        Me.Access.Name = "Access"
        Me.Access.Size = New System.Drawing.Size(80, 21)
        Me.Access.TabIndex = 2
        Me.Access.valrevexDisableText = False
        Me.Access.valrevexDpAdditionalValue = Nothing
        Me.Access.valrevexDpMax = 0
        Me.Access.valrevexDpMin = 0
        Me.Access.valrevexDpName = "Ring Break Mode"
        Me.Access.valrevexGrpIndex = 1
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
        Me.lblAccess.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.M_Status)
        Me.grbUnitMonitor.Controls.Add(Me.E_Status)
        Me.grbUnitMonitor.Controls.Add(Me.lblM_Status)
        Me.grbUnitMonitor.Controls.Add(Me.lblE_Status)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(240, 184)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(239, 80)
        Me.grbUnitMonitor.TabIndex = 40
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = " Path Test Monitor"
        '
        'M_Status
        '
        Me.M_Status.BackColor = System.Drawing.SystemColors.Control
        Me.M_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.M_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.M_Status.ForeColor = System.Drawing.Color.Black
        Me.M_Status.FormatToType = valrevexLabel.FormatType.None
        Me.M_Status.Location = New System.Drawing.Point(152, 48)
        Me.M_Status.Name = "M_Status"
        Me.M_Status.Size = New System.Drawing.Size(80, 21)
        Me.M_Status.TabIndex = 16
        Me.M_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.M_Status.valrevexDisableBackColor = False
        Me.M_Status.valrevexDisableText = False
        Me.M_Status.valrevexDpName = "Rcv Signal"
        Me.M_Status.valrevexGrpIndex = 1
        '
        'E_Status
        '
        Me.E_Status.BackColor = System.Drawing.SystemColors.Control
        Me.E_Status.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E_Status.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E_Status.ForeColor = System.Drawing.Color.Black
        Me.E_Status.FormatToType = valrevexLabel.FormatType.None
        Me.E_Status.Location = New System.Drawing.Point(152, 23)
        Me.E_Status.Name = "E_Status"
        Me.E_Status.Size = New System.Drawing.Size(80, 21)
        Me.E_Status.TabIndex = 15
        Me.E_Status.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E_Status.valrevexDisableBackColor = False
        Me.E_Status.valrevexDisableText = False
        Me.E_Status.valrevexDpName = "Xmt Signal"
        Me.E_Status.valrevexGrpIndex = 1
        '
        'lblM_Status
        '
        Me.lblM_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblM_Status.Location = New System.Drawing.Point(7, 48)
        Me.lblM_Status.Name = "lblM_Status"
        Me.lblM_Status.Size = New System.Drawing.Size(153, 21)
        Me.lblM_Status.TabIndex = 1
        Me.lblM_Status.Text = "Receive"
        Me.lblM_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblM_Status.valrevexDpName = "Rcv Signal"
        Me.lblM_Status.valrevexGrpIndex = 1
        '
        'lblE_Status
        '
        Me.lblE_Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE_Status.Location = New System.Drawing.Point(7, 23)
        Me.lblE_Status.Name = "lblE_Status"
        Me.lblE_Status.Size = New System.Drawing.Size(153, 21)
        Me.lblE_Status.TabIndex = 0
        Me.lblE_Status.Text = "Transmit"
        Me.lblE_Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE_Status.valrevexDpName = "Xmt Signal"
        Me.lblE_Status.valrevexGrpIndex = 1
        '
        'grbVFSetup
        '
        Me.grbVFSetup.Controls.Add(Me.RcvLevel)
        Me.grbVFSetup.Controls.Add(Me.XmtLevel)
        Me.grbVFSetup.Controls.Add(Me.lblRcvLevel)
        Me.grbVFSetup.Controls.Add(Me.lblXmtLevel)
        Me.grbVFSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVFSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbVFSetup.Location = New System.Drawing.Point(16, 184)
        Me.grbVFSetup.Name = "grbVFSetup"
        Me.grbVFSetup.Size = New System.Drawing.Size(216, 80)
        Me.grbVFSetup.TabIndex = 37
        Me.grbVFSetup.TabStop = False
        Me.grbVFSetup.Text = " VF Setup "
        '
        'RcvLevel
        '
        Me.RcvLevel.BackColor = System.Drawing.SystemColors.Window
        Me.RcvLevel.DecimalPlaces = 1
        Me.RcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RcvLevel.ForeColor = System.Drawing.Color.Black
        Me.RcvLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.RcvLevel.Location = New System.Drawing.Point(128, 48)
        Me.RcvLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.RcvLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.RcvLevel.Name = "RcvLevel"
        Me.RcvLevel.Size = New System.Drawing.Size(80, 21)
        Me.RcvLevel.TabIndex = 4
        Me.RcvLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.RcvLevel.valrevexDisableText = False
        Me.RcvLevel.valrevexDpMax = 2.0!
        Me.RcvLevel.valrevexDpMin = -15.0!
        Me.RcvLevel.valrevexDpName = "Rcv Level"
        Me.RcvLevel.valrevexGrpIndex = 1
        '
        'XmtLevel
        '
        Me.XmtLevel.BackColor = System.Drawing.SystemColors.Window
        Me.XmtLevel.DecimalPlaces = 1
        Me.XmtLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtLevel.ForeColor = System.Drawing.Color.Black
        Me.XmtLevel.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.XmtLevel.Location = New System.Drawing.Point(128, 23)
        Me.XmtLevel.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.XmtLevel.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.XmtLevel.Name = "XmtLevel"
        Me.XmtLevel.Size = New System.Drawing.Size(80, 21)
        Me.XmtLevel.TabIndex = 3
        Me.XmtLevel.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.XmtLevel.valrevexDisableText = False
        Me.XmtLevel.valrevexDpMax = -10.0!
        Me.XmtLevel.valrevexDpMin = -30.0!
        Me.XmtLevel.valrevexDpName = "Xmt Level"
        Me.XmtLevel.valrevexGrpIndex = 1
        '
        'lblRcvLevel
        '
        Me.lblRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRcvLevel.Location = New System.Drawing.Point(7, 48)
        Me.lblRcvLevel.Name = "lblRcvLevel"
        Me.lblRcvLevel.Size = New System.Drawing.Size(121, 21)
        Me.lblRcvLevel.TabIndex = 1
        Me.lblRcvLevel.Text = "Receive Level"
        Me.lblRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRcvLevel.valrevexDpName = "Rcv Level"
        Me.lblRcvLevel.valrevexGrpIndex = 1
        '
        'lblXmtLevel
        '
        Me.lblXmtLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblXmtLevel.Location = New System.Drawing.Point(7, 23)
        Me.lblXmtLevel.Name = "lblXmtLevel"
        Me.lblXmtLevel.Size = New System.Drawing.Size(121, 21)
        Me.lblXmtLevel.TabIndex = 0
        Me.lblXmtLevel.Text = "Transmit Level"
        Me.lblXmtLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblXmtLevel.valrevexDpName = "Xmt Level"
        Me.lblXmtLevel.valrevexGrpIndex = 1
        '
        'grbRingBreak
        '
        Me.grbRingBreak.Controls.Add(Me.Access)
        Me.grbRingBreak.Controls.Add(Me.lblAccess)
        Me.grbRingBreak.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbRingBreak.Location = New System.Drawing.Point(17, 112)
        Me.grbRingBreak.Name = "grbRingBreak"
        Me.grbRingBreak.Size = New System.Drawing.Size(215, 56)
        Me.grbRingBreak.TabIndex = 35
        Me.grbRingBreak.TabStop = False
        Me.grbRingBreak.Text = " Ring-Break Setup"
        '
        'PLVF
        '
        Me.Controls.Add(Me.grbChannelSetup)
        Me.Controls.Add(Me.grbUnitSetup)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbVFSetup)
        Me.Controls.Add(Me.grbRingBreak)
        Me.Name = "PLVF"
        Me.Size = New System.Drawing.Size(500, 344)
        Me.Controls.SetChildIndex(Me.grbRingBreak, 0)
        Me.Controls.SetChildIndex(Me.grbVFSetup, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.grbUnitSetup, 0)
        Me.Controls.SetChildIndex(Me.grbChannelSetup, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.grbChannelSetup.ResumeLayout(False)
        Me.grbUnitSetup.ResumeLayout(False)
        CType(Me.ValrevexSpinBoxInt1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbVFSetup.ResumeLayout(False)
        CType(Me.RcvLevel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XmtLevel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grbRingBreak.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
