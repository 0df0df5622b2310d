Partial Class Sync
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.MainTabControl = New System.Windows.Forms.TabControl()
        Me.TabTieStatus = New System.Windows.Forms.TabPage()
        Me.GrbMonitor = New System.Windows.Forms.GroupBox()
        Me.PhaseError = New valrevexLabel()
        Me.VcxoVoltage = New valrevexLabel()
        Me.PllStatus = New valrevexLabel()
        Me.lblPhaseError = New valrevexHeader()
        Me.lblPllVolts = New valrevexHeader()
        Me.lblPllStatus = New valrevexHeader()
        Me.lblTemperature = New valrevexHeader()
        Me.Temperature = New valrevexLabel()
        Me.grbSetup = New System.Windows.Forms.GroupBox()
        Me.Clock = New valrevexCheckBox()
        Me.Mode = New valrevexComboBox()
        Me.lblMode = New valrevexHeader()
        Me.grbTie = New System.Windows.Forms.GroupBox()
        Me.FLock = New valrevexLabel()
        Me.StatusX = New valrevexLabel()
        Me.pnlSrc = New System.Windows.Forms.Panel()
        Me.lblLineX = New System.Windows.Forms.Label()
        Me.lblBitsA = New System.Windows.Forms.Label()
        Me.lblBitsB = New System.Windows.Forms.Label()
        Me.lblLineY = New System.Windows.Forms.Label()
        Me.lblAltSync = New System.Windows.Forms.Label()
        Me.lblHoldover = New System.Windows.Forms.Label()
        Me.lblInternal = New System.Windows.Forms.Label()
        Me.SyncSrc = New valrevexLabel()
        Me.TieTime = New valrevexLabel()
        Me.lblTieTime = New valrevexHeader()
        Me.rstTie = New valrevexCheckBox()
        Me.FofsY = New valrevexLabel()
        Me.FofsX = New valrevexLabel()
        Me.FofsA = New valrevexLabel()
        Me.FofsB = New valrevexLabel()
        Me.mTieY = New valrevexLabel()
        Me.mTieX = New valrevexLabel()
        Me.mTieA = New valrevexLabel()
        Me.mTieB = New valrevexLabel()
        Me.cmTieY = New valrevexLabel()
        Me.TieY = New valrevexLabel()
        Me.StatusY = New valrevexLabel()
        Me.lblTIE = New valrevexHeader()
        Me.lblFreqOfs = New valrevexHeader()
        Me.lblStatus = New valrevexHeader()
        Me.cmTieX = New valrevexLabel()
        Me.cmTieA = New valrevexLabel()
        Me.cmTieB = New valrevexLabel()
        Me.TieX = New valrevexLabel()
        Me.TieA = New valrevexLabel()
        Me.TieB = New valrevexLabel()
        Me.lblMTIE = New valrevexHeader()
        Me.StatusA = New valrevexLabel()
        Me.StatusB = New valrevexLabel()
        Me.lblCMTIE = New valrevexHeader()
        Me.TabBitsStatus = New System.Windows.Forms.TabPage()
        Me.grbBitsSetup = New System.Windows.Forms.GroupBox()
        Me.LbofB = New System.Windows.Forms.Label()
        Me.LbofA = New System.Windows.Forms.Label()
        Me.lblLbof = New System.Windows.Forms.Label()
        Me.LineCodeB = New valrevexComboBox()
        Me.FramingB = New valrevexComboBox()
        Me.FramingA = New valrevexComboBox()
        Me.LbomB = New valrevexComboBox()
        Me.LbomA = New valrevexComboBox()
        Me.lblBitsBm = New System.Windows.Forms.Label()
        Me.lblLineCode = New valrevexHeader()
        Me.lblFraming = New valrevexHeader()
        Me.lblLbom = New valrevexHeader()
        Me.lblBitsAm = New System.Windows.Forms.Label()
        Me.LineCodeA = New valrevexComboBox()
        Me.grbBitsInMon = New System.Windows.Forms.GroupBox()
        Me.BitsTime = New valrevexLabel()
        Me.lblBitsTime = New valrevexHeader()
        Me.rstBits = New valrevexCheckBox()
        Me.BpvB = New valrevexLabel()
        Me.EsfB = New valrevexLabel()
        Me.BpvA = New valrevexLabel()
        Me.EsfA = New valrevexLabel()
        Me.BitsInStatusA = New valrevexLabel()
        Me.BitsInStatusB = New valrevexLabel()
        Me.lblBpv = New valrevexHeader()
        Me.lblEsf = New valrevexHeader()
        Me.lblBitsInStatus = New valrevexHeader()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.grbBitsOutMon = New System.Windows.Forms.GroupBox()
        Me.BitsOutA = New valrevexLabel()
        Me.BitsOutB = New valrevexLabel()
        Me.lblBitsOutput = New valrevexHeader()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.MainTabControl.SuspendLayout()
        Me.TabTieStatus.SuspendLayout()
        Me.GrbMonitor.SuspendLayout()
        Me.grbSetup.SuspendLayout()
        Me.grbTie.SuspendLayout()
        Me.pnlSrc.SuspendLayout()
        Me.TabBitsStatus.SuspendLayout()
        Me.grbBitsSetup.SuspendLayout()
        Me.grbBitsInMon.SuspendLayout()
        Me.grbBitsOutMon.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(501, 24)
        Me.lblUnitName.Text = "External Sync (86480-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'MainTabControl
        '
        Me.MainTabControl.Controls.Add(Me.TabTieStatus)
        Me.MainTabControl.Controls.Add(Me.TabBitsStatus)
        Me.MainTabControl.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainTabControl.Location = New System.Drawing.Point(0, 24)
        Me.MainTabControl.Name = "MainTabControl"
        Me.MainTabControl.SelectedIndex = 0
        Me.MainTabControl.ShowToolTips = True
        Me.MainTabControl.Size = New System.Drawing.Size(501, 396)
        Me.MainTabControl.TabIndex = 16
        Me.MainTabControl.Visible = False
        '
        'TabTieStatus
        '
        Me.TabTieStatus.Controls.Add(Me.GrbMonitor)
        Me.TabTieStatus.Controls.Add(Me.grbSetup)
        Me.TabTieStatus.Controls.Add(Me.grbTie)
        Me.TabTieStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabTieStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabTieStatus.Name = "TabTieStatus"
        Me.TabTieStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabTieStatus.TabIndex = 0
        Me.TabTieStatus.Text = "Main"
        Me.TabTieStatus.ToolTipText = "Main Unit Information"
        '
        'GrbMonitor
        '
        Me.GrbMonitor.Controls.Add(Me.PhaseError)
        Me.GrbMonitor.Controls.Add(Me.VcxoVoltage)
        Me.GrbMonitor.Controls.Add(Me.PllStatus)
        Me.GrbMonitor.Controls.Add(Me.lblPhaseError)
        Me.GrbMonitor.Controls.Add(Me.lblPllVolts)
        Me.GrbMonitor.Controls.Add(Me.lblPllStatus)
        Me.GrbMonitor.Controls.Add(Me.lblTemperature)
        Me.GrbMonitor.Controls.Add(Me.Temperature)
        Me.GrbMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.GrbMonitor.Location = New System.Drawing.Point(253, 173)
        Me.GrbMonitor.Name = "GrbMonitor"
        Me.GrbMonitor.Size = New System.Drawing.Size(226, 102)
        Me.GrbMonitor.TabIndex = 76
        Me.GrbMonitor.TabStop = False
        Me.GrbMonitor.Text = "Monitor"
        '
        'PhaseError
        '
        Me.PhaseError.BackColor = System.Drawing.SystemColors.Control
        Me.PhaseError.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PhaseError.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PhaseError.ForeColor = System.Drawing.Color.Black
        Me.PhaseError.FormatToType = valrevexLabel.FormatType.None
        Me.PhaseError.Location = New System.Drawing.Point(110, 55)
        Me.PhaseError.Name = "PhaseError"
        Me.PhaseError.Size = New System.Drawing.Size(110, 20)
        Me.PhaseError.TabIndex = 243
        Me.PhaseError.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PhaseError.valrevexDisableBackColor = False
        Me.PhaseError.valrevexDisableText = False
        Me.PhaseError.valrevexDpName = "PhaseDeviation"
        Me.PhaseError.valrevexGrpIndex = 1
        '
        'VcxoVoltage
        '
        Me.VcxoVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.VcxoVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VcxoVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VcxoVoltage.ForeColor = System.Drawing.Color.Black
        Me.VcxoVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.VcxoVoltage.Location = New System.Drawing.Point(110, 34)
        Me.VcxoVoltage.Name = "VcxoVoltage"
        Me.VcxoVoltage.Size = New System.Drawing.Size(110, 20)
        Me.VcxoVoltage.TabIndex = 242
        Me.VcxoVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VcxoVoltage.valrevexDisableBackColor = False
        Me.VcxoVoltage.valrevexDisableText = False
        Me.VcxoVoltage.valrevexDpName = "VCXO"
        Me.VcxoVoltage.valrevexGrpIndex = 1
        '
        'PllStatus
        '
        Me.PllStatus.BackColor = System.Drawing.SystemColors.Control
        Me.PllStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllStatus.ForeColor = System.Drawing.Color.Black
        Me.PllStatus.FormatToType = valrevexLabel.FormatType.None
        Me.PllStatus.Location = New System.Drawing.Point(110, 13)
        Me.PllStatus.Name = "PllStatus"
        Me.PllStatus.Size = New System.Drawing.Size(110, 20)
        Me.PllStatus.TabIndex = 241
        Me.PllStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PllStatus.valrevexDisableBackColor = False
        Me.PllStatus.valrevexDisableText = False
        Me.PllStatus.valrevexDpName = "PllStatus"
        Me.PllStatus.valrevexGrpIndex = 1
        '
        'lblPhaseError
        '
        Me.lblPhaseError.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPhaseError.Location = New System.Drawing.Point(6, 55)
        Me.lblPhaseError.Name = "lblPhaseError"
        Me.lblPhaseError.Size = New System.Drawing.Size(90, 20)
        Me.lblPhaseError.TabIndex = 240
        Me.lblPhaseError.Text = "Phase Error"
        Me.lblPhaseError.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPhaseError.valrevexDpName = "PhaseDeviation"
        Me.lblPhaseError.valrevexGrpIndex = 1
        '
        'lblPllVolts
        '
        Me.lblPllVolts.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVolts.Location = New System.Drawing.Point(6, 34)
        Me.lblPllVolts.Name = "lblPllVolts"
        Me.lblPllVolts.Size = New System.Drawing.Size(90, 20)
        Me.lblPllVolts.TabIndex = 239
        Me.lblPllVolts.Text = "VCXO Voltage"
        Me.lblPllVolts.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVolts.valrevexDpName = "VCXO"
        Me.lblPllVolts.valrevexGrpIndex = 1
        '
        'lblPllStatus
        '
        Me.lblPllStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllStatus.Location = New System.Drawing.Point(6, 13)
        Me.lblPllStatus.Name = "lblPllStatus"
        Me.lblPllStatus.Size = New System.Drawing.Size(90, 20)
        Me.lblPllStatus.TabIndex = 238
        Me.lblPllStatus.Text = "PLL Status"
        Me.lblPllStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllStatus.valrevexDpName = "PllStatus"
        Me.lblPllStatus.valrevexGrpIndex = 1
        '
        'lblTemperature
        '
        Me.lblTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTemperature.Location = New System.Drawing.Point(6, 76)
        Me.lblTemperature.Name = "lblTemperature"
        Me.lblTemperature.Size = New System.Drawing.Size(90, 20)
        Me.lblTemperature.TabIndex = 237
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
        Me.Temperature.Location = New System.Drawing.Point(110, 76)
        Me.Temperature.Name = "Temperature"
        Me.Temperature.Size = New System.Drawing.Size(110, 20)
        Me.Temperature.TabIndex = 234
        Me.Temperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Temperature.valrevexDisableBackColor = False
        Me.Temperature.valrevexDisableText = False
        Me.Temperature.valrevexDpName = "UnitTemperature"
        Me.Temperature.valrevexGrpIndex = 1
        '
        'grbSetup
        '
        Me.grbSetup.Controls.Add(Me.Clock)
        Me.grbSetup.Controls.Add(Me.Mode)
        Me.grbSetup.Controls.Add(Me.lblMode)
        Me.grbSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSetup.Location = New System.Drawing.Point(3, 184)
        Me.grbSetup.Name = "grbSetup"
        Me.grbSetup.Size = New System.Drawing.Size(204, 88)
        Me.grbSetup.TabIndex = 75
        Me.grbSetup.TabStop = False
        Me.grbSetup.Text = "Setup"
        '
        'Clock
        '
        Me.Clock.BackColor = System.Drawing.SystemColors.Window
        Me.Clock.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Clock.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clock.ForeColor = System.Drawing.Color.Black
        Me.Clock.Location = New System.Drawing.Point(24, 48)
        Me.Clock.Name = "Clock"
        Me.Clock.Size = New System.Drawing.Size(160, 21)
        Me.Clock.TabIndex = 330
        Me.Clock.Text = "2kHz Clock Enabled"
        Me.Clock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Clock.UseVisualStyleBackColor = False
        Me.Clock.valrevexDisableBackColor = False
        Me.Clock.valrevexDisableText = False
        Me.Clock.valrevexDpName = "Clock2kEnabled"
        Me.Clock.valrevexGrpIndex = 1
        '
        'Mode
        '
        Me.Mode.BackColor = System.Drawing.SystemColors.Window
        Me.Mode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Mode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mode.ForeColor = System.Drawing.Color.Black
        Me.Mode.FormatToType = valrevexComboBox.FormatType.None
        Me.Mode.ItemHeight = 13
        Me.Mode.Location = New System.Drawing.Point(96, 16)
        Me.Mode.MaxDropDownItems = 15
        Me.Mode.Name = "Mode"
        Me.Mode.Size = New System.Drawing.Size(96, 21)
        Me.Mode.TabIndex = 329
        Me.Mode.valrevexDisableText = False
        Me.Mode.valrevexDpAdditionalValue = "-"
        Me.Mode.valrevexDpMax = 0
        Me.Mode.valrevexDpMin = 0
        Me.Mode.valrevexDpName = "Mode"
        Me.Mode.valrevexGrpIndex = 1
        '
        'lblMode
        '
        Me.lblMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMode.Location = New System.Drawing.Point(16, 16)
        Me.lblMode.Name = "lblMode"
        Me.lblMode.Size = New System.Drawing.Size(72, 21)
        Me.lblMode.TabIndex = 238
        Me.lblMode.Text = "Mode"
        Me.lblMode.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblMode.valrevexDpName = "Mode"
        Me.lblMode.valrevexGrpIndex = 1
        '
        'grbTie
        '
        Me.grbTie.Controls.Add(Me.FLock)
        Me.grbTie.Controls.Add(Me.StatusX)
        Me.grbTie.Controls.Add(Me.pnlSrc)
        Me.grbTie.Controls.Add(Me.SyncSrc)
        Me.grbTie.Controls.Add(Me.TieTime)
        Me.grbTie.Controls.Add(Me.lblTieTime)
        Me.grbTie.Controls.Add(Me.rstTie)
        Me.grbTie.Controls.Add(Me.FofsY)
        Me.grbTie.Controls.Add(Me.FofsX)
        Me.grbTie.Controls.Add(Me.FofsA)
        Me.grbTie.Controls.Add(Me.FofsB)
        Me.grbTie.Controls.Add(Me.mTieY)
        Me.grbTie.Controls.Add(Me.mTieX)
        Me.grbTie.Controls.Add(Me.mTieA)
        Me.grbTie.Controls.Add(Me.mTieB)
        Me.grbTie.Controls.Add(Me.cmTieY)
        Me.grbTie.Controls.Add(Me.TieY)
        Me.grbTie.Controls.Add(Me.StatusY)
        Me.grbTie.Controls.Add(Me.lblTIE)
        Me.grbTie.Controls.Add(Me.lblFreqOfs)
        Me.grbTie.Controls.Add(Me.lblStatus)
        Me.grbTie.Controls.Add(Me.cmTieX)
        Me.grbTie.Controls.Add(Me.cmTieA)
        Me.grbTie.Controls.Add(Me.cmTieB)
        Me.grbTie.Controls.Add(Me.TieX)
        Me.grbTie.Controls.Add(Me.TieA)
        Me.grbTie.Controls.Add(Me.TieB)
        Me.grbTie.Controls.Add(Me.lblMTIE)
        Me.grbTie.Controls.Add(Me.StatusA)
        Me.grbTie.Controls.Add(Me.StatusB)
        Me.grbTie.Controls.Add(Me.lblCMTIE)
        Me.grbTie.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTie.Location = New System.Drawing.Point(3, 6)
        Me.grbTie.Name = "grbTie"
        Me.grbTie.Size = New System.Drawing.Size(476, 167)
        Me.grbTie.TabIndex = 73
        Me.grbTie.TabStop = False
        Me.grbTie.Text = "Source"
        '
        'FLock
        '
        Me.FLock.BackColor = System.Drawing.SystemColors.Control
        Me.FLock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FLock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FLock.ForeColor = System.Drawing.Color.Black
        Me.FLock.FormatToType = valrevexLabel.FormatType.None
        Me.FLock.Location = New System.Drawing.Point(195, 136)
        Me.FLock.Name = "FLock"
        Me.FLock.Size = New System.Drawing.Size(50, 18)
        Me.FLock.TabIndex = 363
        Me.FLock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FLock.valrevexDisableBackColor = False
        Me.FLock.valrevexDisableText = False
        Me.FLock.valrevexDpName = "FreqLock"
        Me.FLock.valrevexGrpIndex = 1
        Me.FLock.Visible = False
        '
        'StatusX
        '
        Me.StatusX.BackColor = System.Drawing.SystemColors.Control
        Me.StatusX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusX.ForeColor = System.Drawing.Color.Black
        Me.StatusX.FormatToType = valrevexLabel.FormatType.None
        Me.StatusX.Location = New System.Drawing.Point(100, 61)
        Me.StatusX.Name = "StatusX"
        Me.StatusX.Size = New System.Drawing.Size(94, 18)
        Me.StatusX.TabIndex = 362
        Me.StatusX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusX.valrevexDisableBackColor = False
        Me.StatusX.valrevexDisableText = False
        Me.StatusX.valrevexDpName = "LineXStatus"
        Me.StatusX.valrevexGrpIndex = 1
        '
        'pnlSrc
        '
        Me.pnlSrc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlSrc.Controls.Add(Me.lblLineX)
        Me.pnlSrc.Controls.Add(Me.lblBitsA)
        Me.pnlSrc.Controls.Add(Me.lblBitsB)
        Me.pnlSrc.Controls.Add(Me.lblLineY)
        Me.pnlSrc.Controls.Add(Me.lblAltSync)
        Me.pnlSrc.Controls.Add(Me.lblHoldover)
        Me.pnlSrc.Controls.Add(Me.lblInternal)
        Me.pnlSrc.Location = New System.Drawing.Point(6, 24)
        Me.pnlSrc.Name = "pnlSrc"
        Me.pnlSrc.Size = New System.Drawing.Size(82, 130)
        Me.pnlSrc.TabIndex = 361
        '
        'lblLineX
        '
        Me.lblLineX.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLineX.Location = New System.Drawing.Point(0, 36)
        Me.lblLineX.Name = "lblLineX"
        Me.lblLineX.Size = New System.Drawing.Size(82, 18)
        Me.lblLineX.TabIndex = 368
        Me.lblLineX.Text = "Line-X"
        Me.lblLineX.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBitsA
        '
        Me.lblBitsA.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBitsA.Location = New System.Drawing.Point(0, 0)
        Me.lblBitsA.Name = "lblBitsA"
        Me.lblBitsA.Size = New System.Drawing.Size(82, 18)
        Me.lblBitsA.TabIndex = 367
        Me.lblBitsA.Text = "BITS-A"
        Me.lblBitsA.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblBitsB
        '
        Me.lblBitsB.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBitsB.Location = New System.Drawing.Point(0, 18)
        Me.lblBitsB.Name = "lblBitsB"
        Me.lblBitsB.Size = New System.Drawing.Size(82, 18)
        Me.lblBitsB.TabIndex = 366
        Me.lblBitsB.Text = "BITS-B"
        Me.lblBitsB.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblLineY
        '
        Me.lblLineY.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLineY.Location = New System.Drawing.Point(0, 54)
        Me.lblLineY.Name = "lblLineY"
        Me.lblLineY.Size = New System.Drawing.Size(82, 18)
        Me.lblLineY.TabIndex = 364
        Me.lblLineY.Text = "Line-Y"
        Me.lblLineY.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblAltSync
        '
        Me.lblAltSync.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblAltSync.Location = New System.Drawing.Point(0, 72)
        Me.lblAltSync.Name = "lblAltSync"
        Me.lblAltSync.Size = New System.Drawing.Size(82, 18)
        Me.lblAltSync.TabIndex = 363
        Me.lblAltSync.Text = "Alt Sync Unit"
        Me.lblAltSync.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblHoldover
        '
        Me.lblHoldover.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblHoldover.Location = New System.Drawing.Point(0, 90)
        Me.lblHoldover.Name = "lblHoldover"
        Me.lblHoldover.Size = New System.Drawing.Size(82, 18)
        Me.lblHoldover.TabIndex = 362
        Me.lblHoldover.Text = "Holdover"
        Me.lblHoldover.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'lblInternal
        '
        Me.lblInternal.BackColor = System.Drawing.SystemColors.Control
        Me.lblInternal.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblInternal.Location = New System.Drawing.Point(0, 108)
        Me.lblInternal.Name = "lblInternal"
        Me.lblInternal.Size = New System.Drawing.Size(82, 18)
        Me.lblInternal.TabIndex = 361
        Me.lblInternal.Text = "Internal"
        Me.lblInternal.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'SyncSrc
        '
        Me.SyncSrc.BackColor = System.Drawing.SystemColors.Control
        Me.SyncSrc.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SyncSrc.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SyncSrc.ForeColor = System.Drawing.Color.Black
        Me.SyncSrc.FormatToType = valrevexLabel.FormatType.None
        Me.SyncSrc.Location = New System.Drawing.Point(100, 136)
        Me.SyncSrc.Name = "SyncSrc"
        Me.SyncSrc.Size = New System.Drawing.Size(94, 18)
        Me.SyncSrc.TabIndex = 358
        Me.SyncSrc.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SyncSrc.valrevexDisableBackColor = False
        Me.SyncSrc.valrevexDisableText = False
        Me.SyncSrc.valrevexDpName = "Source"
        Me.SyncSrc.valrevexGrpIndex = 1
        Me.SyncSrc.Visible = False
        '
        'TieTime
        '
        Me.TieTime.BackColor = System.Drawing.SystemColors.Control
        Me.TieTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieTime.ForeColor = System.Drawing.Color.Black
        Me.TieTime.FormatToType = valrevexLabel.FormatType.None
        Me.TieTime.Location = New System.Drawing.Point(250, 104)
        Me.TieTime.Name = "TieTime"
        Me.TieTime.Size = New System.Drawing.Size(220, 18)
        Me.TieTime.TabIndex = 357
        Me.TieTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieTime.valrevexDisableBackColor = False
        Me.TieTime.valrevexDisableText = False
        Me.TieTime.valrevexDpName = "TimeSinceTieReset"
        Me.TieTime.valrevexGrpIndex = 1
        '
        'lblTieTime
        '
        Me.lblTieTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTieTime.Location = New System.Drawing.Point(160, 104)
        Me.lblTieTime.Name = "lblTieTime"
        Me.lblTieTime.Size = New System.Drawing.Size(90, 18)
        Me.lblTieTime.TabIndex = 356
        Me.lblTieTime.Text = "Last MTIE reset"
        Me.lblTieTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTieTime.valrevexDpName = "TimeSinceTieReset"
        Me.lblTieTime.valrevexGrpIndex = 1
        '
        'rstTie
        '
        Me.rstTie.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstTie.BackColor = System.Drawing.SystemColors.Control
        Me.rstTie.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstTie.ForeColor = System.Drawing.Color.Black
        Me.rstTie.Location = New System.Drawing.Point(316, 128)
        Me.rstTie.Name = "rstTie"
        Me.rstTie.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstTie.Size = New System.Drawing.Size(88, 18)
        Me.rstTie.TabIndex = 355
        Me.rstTie.Text = "Reset MTIE"
        Me.rstTie.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstTie.UseVisualStyleBackColor = False
        Me.rstTie.valrevexDisableBackColor = True
        Me.rstTie.valrevexDisableText = False
        Me.rstTie.valrevexDpName = "rstTIE"
        Me.rstTie.valrevexGrpIndex = 1
        Me.rstTie.Visible = False
        '
        'FofsY
        '
        Me.FofsY.BackColor = System.Drawing.SystemColors.Control
        Me.FofsY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsY.ForeColor = System.Drawing.Color.Black
        Me.FofsY.FormatToType = valrevexLabel.FormatType.None
        Me.FofsY.Location = New System.Drawing.Point(360, 79)
        Me.FofsY.Name = "FofsY"
        Me.FofsY.Size = New System.Drawing.Size(110, 18)
        Me.FofsY.TabIndex = 354
        Me.FofsY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsY.valrevexDisableBackColor = False
        Me.FofsY.valrevexDisableText = False
        Me.FofsY.valrevexDpName = "FdyR"
        Me.FofsY.valrevexGrpIndex = 1
        '
        'FofsX
        '
        Me.FofsX.BackColor = System.Drawing.SystemColors.Control
        Me.FofsX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsX.ForeColor = System.Drawing.Color.Black
        Me.FofsX.FormatToType = valrevexLabel.FormatType.None
        Me.FofsX.Location = New System.Drawing.Point(360, 61)
        Me.FofsX.Name = "FofsX"
        Me.FofsX.Size = New System.Drawing.Size(110, 18)
        Me.FofsX.TabIndex = 353
        Me.FofsX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsX.valrevexDisableBackColor = False
        Me.FofsX.valrevexDisableText = False
        Me.FofsX.valrevexDpName = "FdxR"
        Me.FofsX.valrevexGrpIndex = 1
        '
        'FofsA
        '
        Me.FofsA.BackColor = System.Drawing.SystemColors.Control
        Me.FofsA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsA.ForeColor = System.Drawing.Color.Black
        Me.FofsA.FormatToType = valrevexLabel.FormatType.None
        Me.FofsA.Location = New System.Drawing.Point(360, 25)
        Me.FofsA.Name = "FofsA"
        Me.FofsA.Size = New System.Drawing.Size(110, 18)
        Me.FofsA.TabIndex = 352
        Me.FofsA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsA.valrevexDisableBackColor = False
        Me.FofsA.valrevexDisableText = False
        Me.FofsA.valrevexDpName = "Fdb1R"
        Me.FofsA.valrevexGrpIndex = 1
        '
        'FofsB
        '
        Me.FofsB.BackColor = System.Drawing.SystemColors.Control
        Me.FofsB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsB.ForeColor = System.Drawing.Color.Black
        Me.FofsB.FormatToType = valrevexLabel.FormatType.None
        Me.FofsB.Location = New System.Drawing.Point(360, 43)
        Me.FofsB.Name = "FofsB"
        Me.FofsB.Size = New System.Drawing.Size(110, 18)
        Me.FofsB.TabIndex = 351
        Me.FofsB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsB.valrevexDisableBackColor = False
        Me.FofsB.valrevexDisableText = False
        Me.FofsB.valrevexDpName = "Fdb2R"
        Me.FofsB.valrevexGrpIndex = 1
        '
        'mTieY
        '
        Me.mTieY.BackColor = System.Drawing.SystemColors.Control
        Me.mTieY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mTieY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTieY.ForeColor = System.Drawing.Color.Black
        Me.mTieY.FormatToType = valrevexLabel.FormatType.None
        Me.mTieY.Location = New System.Drawing.Point(305, 79)
        Me.mTieY.Name = "mTieY"
        Me.mTieY.Size = New System.Drawing.Size(54, 18)
        Me.mTieY.TabIndex = 349
        Me.mTieY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mTieY.valrevexDisableBackColor = False
        Me.mTieY.valrevexDisableText = False
        Me.mTieY.valrevexDpName = "MyMtie"
        Me.mTieY.valrevexGrpIndex = 1
        '
        'mTieX
        '
        Me.mTieX.BackColor = System.Drawing.SystemColors.Control
        Me.mTieX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mTieX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTieX.ForeColor = System.Drawing.Color.Black
        Me.mTieX.FormatToType = valrevexLabel.FormatType.None
        Me.mTieX.Location = New System.Drawing.Point(305, 61)
        Me.mTieX.Name = "mTieX"
        Me.mTieX.Size = New System.Drawing.Size(54, 18)
        Me.mTieX.TabIndex = 348
        Me.mTieX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mTieX.valrevexDisableBackColor = False
        Me.mTieX.valrevexDisableText = False
        Me.mTieX.valrevexDpName = "MxMtie"
        Me.mTieX.valrevexGrpIndex = 1
        '
        'mTieA
        '
        Me.mTieA.BackColor = System.Drawing.SystemColors.Control
        Me.mTieA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mTieA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTieA.ForeColor = System.Drawing.Color.Black
        Me.mTieA.FormatToType = valrevexLabel.FormatType.None
        Me.mTieA.Location = New System.Drawing.Point(305, 25)
        Me.mTieA.Name = "mTieA"
        Me.mTieA.Size = New System.Drawing.Size(54, 18)
        Me.mTieA.TabIndex = 347
        Me.mTieA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mTieA.valrevexDisableBackColor = False
        Me.mTieA.valrevexDisableText = False
        Me.mTieA.valrevexDpName = "Mb1Mtie"
        Me.mTieA.valrevexGrpIndex = 1
        '
        'mTieB
        '
        Me.mTieB.BackColor = System.Drawing.SystemColors.Control
        Me.mTieB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.mTieB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mTieB.ForeColor = System.Drawing.Color.Black
        Me.mTieB.FormatToType = valrevexLabel.FormatType.None
        Me.mTieB.Location = New System.Drawing.Point(305, 43)
        Me.mTieB.Name = "mTieB"
        Me.mTieB.Size = New System.Drawing.Size(54, 18)
        Me.mTieB.TabIndex = 346
        Me.mTieB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.mTieB.valrevexDisableBackColor = False
        Me.mTieB.valrevexDisableText = False
        Me.mTieB.valrevexDpName = "Mb2Mtie"
        Me.mTieB.valrevexGrpIndex = 1
        '
        'cmTieY
        '
        Me.cmTieY.BackColor = System.Drawing.SystemColors.Control
        Me.cmTieY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmTieY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmTieY.ForeColor = System.Drawing.Color.Black
        Me.cmTieY.FormatToType = valrevexLabel.FormatType.None
        Me.cmTieY.Location = New System.Drawing.Point(250, 79)
        Me.cmTieY.Name = "cmTieY"
        Me.cmTieY.Size = New System.Drawing.Size(54, 18)
        Me.cmTieY.TabIndex = 344
        Me.cmTieY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmTieY.valrevexDisableBackColor = False
        Me.cmTieY.valrevexDisableText = False
        Me.cmTieY.valrevexDpName = "CyMtie"
        Me.cmTieY.valrevexGrpIndex = 1
        '
        'TieY
        '
        Me.TieY.BackColor = System.Drawing.SystemColors.Control
        Me.TieY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieY.ForeColor = System.Drawing.Color.Black
        Me.TieY.FormatToType = valrevexLabel.FormatType.None
        Me.TieY.Location = New System.Drawing.Point(195, 79)
        Me.TieY.Name = "TieY"
        Me.TieY.Size = New System.Drawing.Size(54, 18)
        Me.TieY.TabIndex = 343
        Me.TieY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieY.valrevexDisableBackColor = False
        Me.TieY.valrevexDisableText = False
        Me.TieY.valrevexDpName = "CyTie"
        Me.TieY.valrevexGrpIndex = 1
        '
        'StatusY
        '
        Me.StatusY.BackColor = System.Drawing.SystemColors.Control
        Me.StatusY.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusY.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusY.ForeColor = System.Drawing.Color.Black
        Me.StatusY.FormatToType = valrevexLabel.FormatType.None
        Me.StatusY.Location = New System.Drawing.Point(100, 79)
        Me.StatusY.Name = "StatusY"
        Me.StatusY.Size = New System.Drawing.Size(94, 18)
        Me.StatusY.TabIndex = 342
        Me.StatusY.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusY.valrevexDisableBackColor = False
        Me.StatusY.valrevexDisableText = False
        Me.StatusY.valrevexDpName = "LineYStatus"
        Me.StatusY.valrevexGrpIndex = 1
        '
        'lblTIE
        '
        Me.lblTIE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTIE.Location = New System.Drawing.Point(195, 11)
        Me.lblTIE.Name = "lblTIE"
        Me.lblTIE.Size = New System.Drawing.Size(54, 13)
        Me.lblTIE.TabIndex = 341
        Me.lblTIE.Text = "TIE"
        Me.lblTIE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTIE.valrevexDpName = "CbTie"
        Me.lblTIE.valrevexGrpIndex = 1
        '
        'lblFreqOfs
        '
        Me.lblFreqOfs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFreqOfs.Location = New System.Drawing.Point(360, 11)
        Me.lblFreqOfs.Name = "lblFreqOfs"
        Me.lblFreqOfs.Size = New System.Drawing.Size(110, 13)
        Me.lblFreqOfs.TabIndex = 340
        Me.lblFreqOfs.Text = "Freq Offset"
        Me.lblFreqOfs.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFreqOfs.valrevexDpName = "FdR"
        Me.lblFreqOfs.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(100, 11)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(94, 13)
        Me.lblStatus.TabIndex = 320
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.valrevexDpName = "BitsStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'cmTieX
        '
        Me.cmTieX.BackColor = System.Drawing.SystemColors.Control
        Me.cmTieX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmTieX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmTieX.ForeColor = System.Drawing.Color.Black
        Me.cmTieX.FormatToType = valrevexLabel.FormatType.None
        Me.cmTieX.Location = New System.Drawing.Point(250, 61)
        Me.cmTieX.Name = "cmTieX"
        Me.cmTieX.Size = New System.Drawing.Size(54, 18)
        Me.cmTieX.TabIndex = 313
        Me.cmTieX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmTieX.valrevexDisableBackColor = False
        Me.cmTieX.valrevexDisableText = False
        Me.cmTieX.valrevexDpName = "CxMtie"
        Me.cmTieX.valrevexGrpIndex = 1
        '
        'cmTieA
        '
        Me.cmTieA.BackColor = System.Drawing.SystemColors.Control
        Me.cmTieA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmTieA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmTieA.ForeColor = System.Drawing.Color.Black
        Me.cmTieA.FormatToType = valrevexLabel.FormatType.None
        Me.cmTieA.Location = New System.Drawing.Point(250, 25)
        Me.cmTieA.Name = "cmTieA"
        Me.cmTieA.Size = New System.Drawing.Size(54, 18)
        Me.cmTieA.TabIndex = 306
        Me.cmTieA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmTieA.valrevexDisableBackColor = False
        Me.cmTieA.valrevexDisableText = False
        Me.cmTieA.valrevexDpName = "Cb1Mtie"
        Me.cmTieA.valrevexGrpIndex = 1
        '
        'cmTieB
        '
        Me.cmTieB.BackColor = System.Drawing.SystemColors.Control
        Me.cmTieB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.cmTieB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmTieB.ForeColor = System.Drawing.Color.Black
        Me.cmTieB.FormatToType = valrevexLabel.FormatType.None
        Me.cmTieB.Location = New System.Drawing.Point(250, 43)
        Me.cmTieB.Name = "cmTieB"
        Me.cmTieB.Size = New System.Drawing.Size(54, 18)
        Me.cmTieB.TabIndex = 305
        Me.cmTieB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.cmTieB.valrevexDisableBackColor = False
        Me.cmTieB.valrevexDisableText = False
        Me.cmTieB.valrevexDpName = "Cb2Mtie"
        Me.cmTieB.valrevexGrpIndex = 1
        '
        'TieX
        '
        Me.TieX.BackColor = System.Drawing.SystemColors.Control
        Me.TieX.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieX.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieX.ForeColor = System.Drawing.Color.Black
        Me.TieX.FormatToType = valrevexLabel.FormatType.None
        Me.TieX.Location = New System.Drawing.Point(195, 61)
        Me.TieX.Name = "TieX"
        Me.TieX.Size = New System.Drawing.Size(54, 18)
        Me.TieX.TabIndex = 297
        Me.TieX.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieX.valrevexDisableBackColor = False
        Me.TieX.valrevexDisableText = False
        Me.TieX.valrevexDpName = "CxTie"
        Me.TieX.valrevexGrpIndex = 1
        '
        'TieA
        '
        Me.TieA.BackColor = System.Drawing.SystemColors.Control
        Me.TieA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieA.ForeColor = System.Drawing.Color.Black
        Me.TieA.FormatToType = valrevexLabel.FormatType.None
        Me.TieA.Location = New System.Drawing.Point(195, 25)
        Me.TieA.Name = "TieA"
        Me.TieA.Size = New System.Drawing.Size(54, 18)
        Me.TieA.TabIndex = 290
        Me.TieA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieA.valrevexDisableBackColor = False
        Me.TieA.valrevexDisableText = False
        Me.TieA.valrevexDpName = "Cb1Tie"
        Me.TieA.valrevexGrpIndex = 1
        '
        'TieB
        '
        Me.TieB.BackColor = System.Drawing.SystemColors.Control
        Me.TieB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TieB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TieB.ForeColor = System.Drawing.Color.Black
        Me.TieB.FormatToType = valrevexLabel.FormatType.None
        Me.TieB.Location = New System.Drawing.Point(195, 43)
        Me.TieB.Name = "TieB"
        Me.TieB.Size = New System.Drawing.Size(54, 18)
        Me.TieB.TabIndex = 289
        Me.TieB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TieB.valrevexDisableBackColor = False
        Me.TieB.valrevexDisableText = False
        Me.TieB.valrevexDpName = "Cb2Tie"
        Me.TieB.valrevexGrpIndex = 1
        '
        'lblMTIE
        '
        Me.lblMTIE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMTIE.Location = New System.Drawing.Point(305, 11)
        Me.lblMTIE.Name = "lblMTIE"
        Me.lblMTIE.Size = New System.Drawing.Size(54, 13)
        Me.lblMTIE.TabIndex = 273
        Me.lblMTIE.Text = "MTIE"
        Me.lblMTIE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblMTIE.valrevexDpName = "MbMTie"
        Me.lblMTIE.valrevexGrpIndex = 1
        '
        'StatusA
        '
        Me.StatusA.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA.ForeColor = System.Drawing.Color.Black
        Me.StatusA.FormatToType = valrevexLabel.FormatType.None
        Me.StatusA.Location = New System.Drawing.Point(100, 25)
        Me.StatusA.Name = "StatusA"
        Me.StatusA.Size = New System.Drawing.Size(94, 18)
        Me.StatusA.TabIndex = 263
        Me.StatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA.valrevexDisableBackColor = False
        Me.StatusA.valrevexDisableText = False
        Me.StatusA.valrevexDpName = "BitsAStatus"
        Me.StatusA.valrevexGrpIndex = 1
        '
        'StatusB
        '
        Me.StatusB.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB.ForeColor = System.Drawing.Color.Black
        Me.StatusB.FormatToType = valrevexLabel.FormatType.None
        Me.StatusB.Location = New System.Drawing.Point(100, 43)
        Me.StatusB.Name = "StatusB"
        Me.StatusB.Size = New System.Drawing.Size(94, 18)
        Me.StatusB.TabIndex = 262
        Me.StatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB.valrevexDisableBackColor = False
        Me.StatusB.valrevexDisableText = False
        Me.StatusB.valrevexDpName = "BitsBStatus"
        Me.StatusB.valrevexGrpIndex = 1
        '
        'lblCMTIE
        '
        Me.lblCMTIE.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCMTIE.Location = New System.Drawing.Point(250, 11)
        Me.lblCMTIE.Name = "lblCMTIE"
        Me.lblCMTIE.Size = New System.Drawing.Size(54, 13)
        Me.lblCMTIE.TabIndex = 248
        Me.lblCMTIE.Text = "CMTIE"
        Me.lblCMTIE.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblCMTIE.valrevexDpName = "CbMTie"
        Me.lblCMTIE.valrevexGrpIndex = 1
        '
        'TabBitsStatus
        '
        Me.TabBitsStatus.Controls.Add(Me.grbBitsSetup)
        Me.TabBitsStatus.Controls.Add(Me.grbBitsInMon)
        Me.TabBitsStatus.Controls.Add(Me.grbBitsOutMon)
        Me.TabBitsStatus.Location = New System.Drawing.Point(4, 23)
        Me.TabBitsStatus.Name = "TabBitsStatus"
        Me.TabBitsStatus.Size = New System.Drawing.Size(493, 369)
        Me.TabBitsStatus.TabIndex = 3
        Me.TabBitsStatus.Text = "BITS"
        Me.TabBitsStatus.ToolTipText = "BITS input Information"
        '
        'grbBitsSetup
        '
        Me.grbBitsSetup.Controls.Add(Me.LbofB)
        Me.grbBitsSetup.Controls.Add(Me.LbofA)
        Me.grbBitsSetup.Controls.Add(Me.lblLbof)
        Me.grbBitsSetup.Controls.Add(Me.LineCodeB)
        Me.grbBitsSetup.Controls.Add(Me.FramingB)
        Me.grbBitsSetup.Controls.Add(Me.FramingA)
        Me.grbBitsSetup.Controls.Add(Me.LbomB)
        Me.grbBitsSetup.Controls.Add(Me.LbomA)
        Me.grbBitsSetup.Controls.Add(Me.lblBitsBm)
        Me.grbBitsSetup.Controls.Add(Me.lblLineCode)
        Me.grbBitsSetup.Controls.Add(Me.lblFraming)
        Me.grbBitsSetup.Controls.Add(Me.lblLbom)
        Me.grbBitsSetup.Controls.Add(Me.lblBitsAm)
        Me.grbBitsSetup.Controls.Add(Me.LineCodeA)
        Me.grbBitsSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBitsSetup.Location = New System.Drawing.Point(3, 0)
        Me.grbBitsSetup.Name = "grbBitsSetup"
        Me.grbBitsSetup.Size = New System.Drawing.Size(424, 116)
        Me.grbBitsSetup.TabIndex = 75
        Me.grbBitsSetup.TabStop = False
        Me.grbBitsSetup.Text = "BITS IN/OUT Setup"
        '
        'LbofB
        '
        Me.LbofB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbofB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LbofB.Location = New System.Drawing.Point(308, 89)
        Me.LbofB.Name = "LbofB"
        Me.LbofB.Size = New System.Drawing.Size(90, 21)
        Me.LbofB.TabIndex = 338
        Me.LbofB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LbofA
        '
        Me.LbofA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LbofA.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LbofA.Location = New System.Drawing.Point(188, 89)
        Me.LbofA.Name = "LbofA"
        Me.LbofA.Size = New System.Drawing.Size(90, 21)
        Me.LbofA.TabIndex = 337
        Me.LbofA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLbof
        '
        Me.lblLbof.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblLbof.Location = New System.Drawing.Point(8, 89)
        Me.lblLbof.Name = "lblLbof"
        Me.lblLbof.Size = New System.Drawing.Size(90, 21)
        Me.lblLbof.TabIndex = 336
        Me.lblLbof.Text = "LBO (ft)"
        Me.lblLbof.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LineCodeB
        '
        Me.LineCodeB.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeB.ForeColor = System.Drawing.Color.Black
        Me.LineCodeB.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeB.ItemHeight = 13
        Me.LineCodeB.Location = New System.Drawing.Point(308, 49)
        Me.LineCodeB.MaxDropDownItems = 15
        Me.LineCodeB.Name = "LineCodeB"
        Me.LineCodeB.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeB.TabIndex = 335
        Me.LineCodeB.valrevexDisableText = False
        Me.LineCodeB.valrevexDpAdditionalValue = "-"
        Me.LineCodeB.valrevexDpArrayIndex = 1
        Me.LineCodeB.valrevexDpMax = 0
        Me.LineCodeB.valrevexDpMin = 0
        Me.LineCodeB.valrevexDpName = "LineCode"
        Me.LineCodeB.valrevexGrpIndex = 1
        '
        'FramingB
        '
        Me.FramingB.BackColor = System.Drawing.SystemColors.Window
        Me.FramingB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FramingB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingB.ForeColor = System.Drawing.Color.Black
        Me.FramingB.FormatToType = valrevexComboBox.FormatType.None
        Me.FramingB.ItemHeight = 13
        Me.FramingB.Location = New System.Drawing.Point(308, 28)
        Me.FramingB.MaxDropDownItems = 15
        Me.FramingB.Name = "FramingB"
        Me.FramingB.Size = New System.Drawing.Size(90, 21)
        Me.FramingB.TabIndex = 333
        Me.FramingB.valrevexDisableText = False
        Me.FramingB.valrevexDpAdditionalValue = "-"
        Me.FramingB.valrevexDpArrayIndex = 1
        Me.FramingB.valrevexDpMax = 0
        Me.FramingB.valrevexDpMin = 0
        Me.FramingB.valrevexDpName = "Framing"
        Me.FramingB.valrevexGrpIndex = 1
        '
        'FramingA
        '
        Me.FramingA.BackColor = System.Drawing.SystemColors.Window
        Me.FramingA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FramingA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FramingA.ForeColor = System.Drawing.Color.Black
        Me.FramingA.FormatToType = valrevexComboBox.FormatType.None
        Me.FramingA.ItemHeight = 13
        Me.FramingA.Location = New System.Drawing.Point(188, 28)
        Me.FramingA.MaxDropDownItems = 15
        Me.FramingA.Name = "FramingA"
        Me.FramingA.Size = New System.Drawing.Size(90, 21)
        Me.FramingA.TabIndex = 332
        Me.FramingA.valrevexDisableText = False
        Me.FramingA.valrevexDpAdditionalValue = "-"
        Me.FramingA.valrevexDpMax = 0
        Me.FramingA.valrevexDpMin = 0
        Me.FramingA.valrevexDpName = "Framing"
        Me.FramingA.valrevexGrpIndex = 1
        '
        'LbomB
        '
        Me.LbomB.BackColor = System.Drawing.SystemColors.Window
        Me.LbomB.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LbomB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbomB.ForeColor = System.Drawing.Color.Black
        Me.LbomB.FormatToType = valrevexComboBox.FormatType.None
        Me.LbomB.ItemHeight = 13
        Me.LbomB.Location = New System.Drawing.Point(308, 70)
        Me.LbomB.MaxDropDownItems = 15
        Me.LbomB.Name = "LbomB"
        Me.LbomB.Size = New System.Drawing.Size(90, 21)
        Me.LbomB.TabIndex = 331
        Me.LbomB.valrevexDisableText = False
        Me.LbomB.valrevexDpAdditionalValue = "-"
        Me.LbomB.valrevexDpMax = 0
        Me.LbomB.valrevexDpMin = 0
        Me.LbomB.valrevexDpName = "LBO-B"
        Me.LbomB.valrevexGrpIndex = 1
        '
        'LbomA
        '
        Me.LbomA.BackColor = System.Drawing.SystemColors.Window
        Me.LbomA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LbomA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LbomA.ForeColor = System.Drawing.Color.Black
        Me.LbomA.FormatToType = valrevexComboBox.FormatType.None
        Me.LbomA.ItemHeight = 13
        Me.LbomA.Location = New System.Drawing.Point(188, 70)
        Me.LbomA.MaxDropDownItems = 15
        Me.LbomA.Name = "LbomA"
        Me.LbomA.Size = New System.Drawing.Size(90, 21)
        Me.LbomA.TabIndex = 330
        Me.LbomA.valrevexDisableText = False
        Me.LbomA.valrevexDpAdditionalValue = "-"
        Me.LbomA.valrevexDpMax = 0
        Me.LbomA.valrevexDpMin = 0
        Me.LbomA.valrevexDpName = "LBO-A"
        Me.LbomA.valrevexGrpIndex = 1
        '
        'lblBitsBm
        '
        Me.lblBitsBm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBitsBm.Location = New System.Drawing.Point(308, 12)
        Me.lblBitsBm.Name = "lblBitsBm"
        Me.lblBitsBm.Size = New System.Drawing.Size(90, 13)
        Me.lblBitsBm.TabIndex = 296
        Me.lblBitsBm.Text = "BITS-B"
        Me.lblBitsBm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 49)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(156, 21)
        Me.lblLineCode.TabIndex = 293
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "LineCode"
        Me.lblLineCode.valrevexGrpIndex = 1
        '
        'lblFraming
        '
        Me.lblFraming.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFraming.Location = New System.Drawing.Point(8, 28)
        Me.lblFraming.Name = "lblFraming"
        Me.lblFraming.Size = New System.Drawing.Size(156, 21)
        Me.lblFraming.TabIndex = 292
        Me.lblFraming.Text = "Framing Format"
        Me.lblFraming.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFraming.valrevexDpName = "Framing"
        Me.lblFraming.valrevexGrpIndex = 1
        '
        'lblLbom
        '
        Me.lblLbom.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLbom.Location = New System.Drawing.Point(8, 70)
        Me.lblLbom.Name = "lblLbom"
        Me.lblLbom.Size = New System.Drawing.Size(156, 21)
        Me.lblLbom.TabIndex = 289
        Me.lblLbom.Text = "LBO (m)"
        Me.lblLbom.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLbom.valrevexDpName = "LBO-A"
        Me.lblLbom.valrevexGrpIndex = 1
        '
        'lblBitsAm
        '
        Me.lblBitsAm.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblBitsAm.Location = New System.Drawing.Point(188, 12)
        Me.lblBitsAm.Name = "lblBitsAm"
        Me.lblBitsAm.Size = New System.Drawing.Size(90, 13)
        Me.lblBitsAm.TabIndex = 288
        Me.lblBitsAm.Text = "BITS-A"
        Me.lblBitsAm.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeA
        '
        Me.LineCodeA.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeA.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeA.ForeColor = System.Drawing.Color.Black
        Me.LineCodeA.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeA.ItemHeight = 13
        Me.LineCodeA.Location = New System.Drawing.Point(188, 49)
        Me.LineCodeA.MaxDropDownItems = 15
        Me.LineCodeA.Name = "LineCodeA"
        Me.LineCodeA.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeA.TabIndex = 334
        Me.LineCodeA.valrevexDisableText = False
        Me.LineCodeA.valrevexDpAdditionalValue = "-"
        Me.LineCodeA.valrevexDpMax = 0
        Me.LineCodeA.valrevexDpMin = 0
        Me.LineCodeA.valrevexDpName = "LineCode"
        Me.LineCodeA.valrevexGrpIndex = 1
        '
        'grbBitsInMon
        '
        Me.grbBitsInMon.Controls.Add(Me.BitsTime)
        Me.grbBitsInMon.Controls.Add(Me.lblBitsTime)
        Me.grbBitsInMon.Controls.Add(Me.rstBits)
        Me.grbBitsInMon.Controls.Add(Me.BpvB)
        Me.grbBitsInMon.Controls.Add(Me.EsfB)
        Me.grbBitsInMon.Controls.Add(Me.BpvA)
        Me.grbBitsInMon.Controls.Add(Me.EsfA)
        Me.grbBitsInMon.Controls.Add(Me.BitsInStatusA)
        Me.grbBitsInMon.Controls.Add(Me.BitsInStatusB)
        Me.grbBitsInMon.Controls.Add(Me.lblBpv)
        Me.grbBitsInMon.Controls.Add(Me.lblEsf)
        Me.grbBitsInMon.Controls.Add(Me.lblBitsInStatus)
        Me.grbBitsInMon.Controls.Add(Me.Label3)
        Me.grbBitsInMon.Controls.Add(Me.Label4)
        Me.grbBitsInMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBitsInMon.Location = New System.Drawing.Point(3, 168)
        Me.grbBitsInMon.Name = "grbBitsInMon"
        Me.grbBitsInMon.Size = New System.Drawing.Size(424, 144)
        Me.grbBitsInMon.TabIndex = 77
        Me.grbBitsInMon.TabStop = False
        Me.grbBitsInMon.Text = "BITS-IN Monitor"
        '
        'BitsTime
        '
        Me.BitsTime.BackColor = System.Drawing.SystemColors.Control
        Me.BitsTime.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitsTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsTime.ForeColor = System.Drawing.Color.Black
        Me.BitsTime.FormatToType = valrevexLabel.FormatType.None
        Me.BitsTime.Location = New System.Drawing.Point(188, 86)
        Me.BitsTime.Name = "BitsTime"
        Me.BitsTime.Size = New System.Drawing.Size(210, 18)
        Me.BitsTime.TabIndex = 356
        Me.BitsTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitsTime.valrevexDisableBackColor = False
        Me.BitsTime.valrevexDisableText = False
        Me.BitsTime.valrevexDpName = "TimeSinceBitsReset"
        Me.BitsTime.valrevexGrpIndex = 1
        '
        'lblBitsTime
        '
        Me.lblBitsTime.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitsTime.Location = New System.Drawing.Point(8, 86)
        Me.lblBitsTime.Name = "lblBitsTime"
        Me.lblBitsTime.Size = New System.Drawing.Size(156, 18)
        Me.lblBitsTime.TabIndex = 355
        Me.lblBitsTime.Text = "Last Counter Reset"
        Me.lblBitsTime.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitsTime.valrevexDpName = "TimeSinceBitsReset"
        Me.lblBitsTime.valrevexGrpIndex = 1
        '
        'rstBits
        '
        Me.rstBits.Appearance = System.Windows.Forms.Appearance.Button
        Me.rstBits.BackColor = System.Drawing.SystemColors.Control
        Me.rstBits.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.rstBits.ForeColor = System.Drawing.Color.Black
        Me.rstBits.Location = New System.Drawing.Point(240, 112)
        Me.rstBits.Name = "rstBits"
        Me.rstBits.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.rstBits.Size = New System.Drawing.Size(108, 21)
        Me.rstBits.TabIndex = 354
        Me.rstBits.Text = "Reset Counters"
        Me.rstBits.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rstBits.UseVisualStyleBackColor = False
        Me.rstBits.valrevexDisableBackColor = True
        Me.rstBits.valrevexDisableText = False
        Me.rstBits.valrevexDpName = "rstBITS"
        Me.rstBits.valrevexGrpIndex = 1
        '
        'BpvB
        '
        Me.BpvB.BackColor = System.Drawing.SystemColors.Control
        Me.BpvB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvB.ForeColor = System.Drawing.Color.Black
        Me.BpvB.FormatToType = valrevexLabel.FormatType.None
        Me.BpvB.Location = New System.Drawing.Point(308, 64)
        Me.BpvB.Name = "BpvB"
        Me.BpvB.Size = New System.Drawing.Size(90, 18)
        Me.BpvB.TabIndex = 353
        Me.BpvB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvB.valrevexDisableBackColor = False
        Me.BpvB.valrevexDisableText = False
        Me.BpvB.valrevexDpArrayIndex = 1
        Me.BpvB.valrevexDpName = "BpvCount"
        Me.BpvB.valrevexGrpIndex = 1
        '
        'EsfB
        '
        Me.EsfB.BackColor = System.Drawing.SystemColors.Control
        Me.EsfB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EsfB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsfB.ForeColor = System.Drawing.Color.Black
        Me.EsfB.FormatToType = valrevexLabel.FormatType.None
        Me.EsfB.Location = New System.Drawing.Point(308, 46)
        Me.EsfB.Name = "EsfB"
        Me.EsfB.Size = New System.Drawing.Size(90, 18)
        Me.EsfB.TabIndex = 352
        Me.EsfB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsfB.valrevexDisableBackColor = False
        Me.EsfB.valrevexDisableText = False
        Me.EsfB.valrevexDpArrayIndex = 1
        Me.EsfB.valrevexDpName = "EsfCount"
        Me.EsfB.valrevexGrpIndex = 1
        '
        'BpvA
        '
        Me.BpvA.BackColor = System.Drawing.SystemColors.Control
        Me.BpvA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvA.ForeColor = System.Drawing.Color.Black
        Me.BpvA.FormatToType = valrevexLabel.FormatType.None
        Me.BpvA.Location = New System.Drawing.Point(188, 64)
        Me.BpvA.Name = "BpvA"
        Me.BpvA.Size = New System.Drawing.Size(90, 18)
        Me.BpvA.TabIndex = 350
        Me.BpvA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvA.valrevexDisableBackColor = False
        Me.BpvA.valrevexDisableText = False
        Me.BpvA.valrevexDpName = "BpvCount"
        Me.BpvA.valrevexGrpIndex = 1
        '
        'EsfA
        '
        Me.EsfA.BackColor = System.Drawing.SystemColors.Control
        Me.EsfA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.EsfA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EsfA.ForeColor = System.Drawing.Color.Black
        Me.EsfA.FormatToType = valrevexLabel.FormatType.None
        Me.EsfA.Location = New System.Drawing.Point(188, 46)
        Me.EsfA.Name = "EsfA"
        Me.EsfA.Size = New System.Drawing.Size(90, 18)
        Me.EsfA.TabIndex = 349
        Me.EsfA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EsfA.valrevexDisableBackColor = False
        Me.EsfA.valrevexDisableText = False
        Me.EsfA.valrevexDpName = "EsfCount"
        Me.EsfA.valrevexGrpIndex = 1
        '
        'BitsInStatusA
        '
        Me.BitsInStatusA.BackColor = System.Drawing.SystemColors.Control
        Me.BitsInStatusA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitsInStatusA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsInStatusA.ForeColor = System.Drawing.Color.Black
        Me.BitsInStatusA.FormatToType = valrevexLabel.FormatType.None
        Me.BitsInStatusA.Location = New System.Drawing.Point(188, 28)
        Me.BitsInStatusA.Name = "BitsInStatusA"
        Me.BitsInStatusA.Size = New System.Drawing.Size(90, 18)
        Me.BitsInStatusA.TabIndex = 345
        Me.BitsInStatusA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitsInStatusA.valrevexDisableBackColor = False
        Me.BitsInStatusA.valrevexDisableText = False
        Me.BitsInStatusA.valrevexDpName = "BitsInStatus"
        Me.BitsInStatusA.valrevexGrpIndex = 1
        '
        'BitsInStatusB
        '
        Me.BitsInStatusB.BackColor = System.Drawing.SystemColors.Control
        Me.BitsInStatusB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitsInStatusB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsInStatusB.ForeColor = System.Drawing.Color.Black
        Me.BitsInStatusB.FormatToType = valrevexLabel.FormatType.None
        Me.BitsInStatusB.Location = New System.Drawing.Point(308, 28)
        Me.BitsInStatusB.Name = "BitsInStatusB"
        Me.BitsInStatusB.Size = New System.Drawing.Size(90, 18)
        Me.BitsInStatusB.TabIndex = 344
        Me.BitsInStatusB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitsInStatusB.valrevexDisableBackColor = False
        Me.BitsInStatusB.valrevexDisableText = False
        Me.BitsInStatusB.valrevexDpArrayIndex = 1
        Me.BitsInStatusB.valrevexDpName = "BitsInStatus"
        Me.BitsInStatusB.valrevexGrpIndex = 1
        '
        'lblBpv
        '
        Me.lblBpv.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpv.Location = New System.Drawing.Point(8, 64)
        Me.lblBpv.Name = "lblBpv"
        Me.lblBpv.Size = New System.Drawing.Size(156, 18)
        Me.lblBpv.TabIndex = 343
        Me.lblBpv.Text = "Bipolar Violations"
        Me.lblBpv.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpv.valrevexDpName = "BpvCount"
        Me.lblBpv.valrevexGrpIndex = 1
        '
        'lblEsf
        '
        Me.lblEsf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEsf.Location = New System.Drawing.Point(8, 46)
        Me.lblEsf.Name = "lblEsf"
        Me.lblEsf.Size = New System.Drawing.Size(156, 18)
        Me.lblEsf.TabIndex = 342
        Me.lblEsf.Text = "Errored Superframes"
        Me.lblEsf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEsf.valrevexDpName = "EsfCount"
        Me.lblEsf.valrevexGrpIndex = 1
        '
        'lblBitsInStatus
        '
        Me.lblBitsInStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitsInStatus.Location = New System.Drawing.Point(8, 28)
        Me.lblBitsInStatus.Name = "lblBitsInStatus"
        Me.lblBitsInStatus.Size = New System.Drawing.Size(156, 18)
        Me.lblBitsInStatus.TabIndex = 339
        Me.lblBitsInStatus.Text = "BITS-IN Status"
        Me.lblBitsInStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitsInStatus.valrevexDpName = "BitsInStatus"
        Me.lblBitsInStatus.valrevexGrpIndex = 1
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(308, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(90, 13)
        Me.Label3.TabIndex = 296
        Me.Label3.Text = "BITS-B"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(188, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 288
        Me.Label4.Text = "BITS-A"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbBitsOutMon
        '
        Me.grbBitsOutMon.Controls.Add(Me.BitsOutA)
        Me.grbBitsOutMon.Controls.Add(Me.BitsOutB)
        Me.grbBitsOutMon.Controls.Add(Me.lblBitsOutput)
        Me.grbBitsOutMon.Controls.Add(Me.Label1)
        Me.grbBitsOutMon.Controls.Add(Me.Label2)
        Me.grbBitsOutMon.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbBitsOutMon.Location = New System.Drawing.Point(3, 116)
        Me.grbBitsOutMon.Name = "grbBitsOutMon"
        Me.grbBitsOutMon.Size = New System.Drawing.Size(424, 52)
        Me.grbBitsOutMon.TabIndex = 76
        Me.grbBitsOutMon.TabStop = False
        Me.grbBitsOutMon.Text = "BITS-OUT Monitor"
        '
        'BitsOutA
        '
        Me.BitsOutA.BackColor = System.Drawing.SystemColors.Control
        Me.BitsOutA.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitsOutA.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutA.ForeColor = System.Drawing.Color.Black
        Me.BitsOutA.FormatToType = valrevexLabel.FormatType.None
        Me.BitsOutA.Location = New System.Drawing.Point(188, 28)
        Me.BitsOutA.Name = "BitsOutA"
        Me.BitsOutA.Size = New System.Drawing.Size(90, 18)
        Me.BitsOutA.TabIndex = 305
        Me.BitsOutA.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitsOutA.valrevexDisableBackColor = False
        Me.BitsOutA.valrevexDisableText = False
        Me.BitsOutA.valrevexDpName = "OutputStatus"
        Me.BitsOutA.valrevexGrpIndex = 1
        '
        'BitsOutB
        '
        Me.BitsOutB.BackColor = System.Drawing.SystemColors.Control
        Me.BitsOutB.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BitsOutB.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BitsOutB.ForeColor = System.Drawing.Color.Black
        Me.BitsOutB.FormatToType = valrevexLabel.FormatType.None
        Me.BitsOutB.Location = New System.Drawing.Point(308, 28)
        Me.BitsOutB.Name = "BitsOutB"
        Me.BitsOutB.Size = New System.Drawing.Size(90, 18)
        Me.BitsOutB.TabIndex = 304
        Me.BitsOutB.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BitsOutB.valrevexDisableBackColor = False
        Me.BitsOutB.valrevexDisableText = False
        Me.BitsOutB.valrevexDpArrayIndex = 1
        Me.BitsOutB.valrevexDpName = "OutputStatus"
        Me.BitsOutB.valrevexGrpIndex = 1
        '
        'lblBitsOutput
        '
        Me.lblBitsOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBitsOutput.Location = New System.Drawing.Point(8, 28)
        Me.lblBitsOutput.Name = "lblBitsOutput"
        Me.lblBitsOutput.Size = New System.Drawing.Size(156, 18)
        Me.lblBitsOutput.TabIndex = 303
        Me.lblBitsOutput.Text = "BITS-OUT Status"
        Me.lblBitsOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBitsOutput.valrevexDpName = "OutputStatus"
        Me.lblBitsOutput.valrevexGrpIndex = 1
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(308, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(90, 13)
        Me.Label1.TabIndex = 296
        Me.Label1.Text = "BITS-B"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(188, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(90, 13)
        Me.Label2.TabIndex = 288
        Me.Label2.Text = "BITS-A"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(128, 108)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(88, 22)
        Me.UnitTemperature.TabIndex = 33
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(7, 108)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(121, 22)
        Me.lblUnitTemperature.TabIndex = 6
        Me.lblUnitTemperature.Text = "Unit Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'Sync
        '
        Me.Controls.Add(Me.MainTabControl)
        Me.Name = "Sync"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.MainTabControl, 0)
        Me.MainTabControl.ResumeLayout(False)
        Me.TabTieStatus.ResumeLayout(False)
        Me.GrbMonitor.ResumeLayout(False)
        Me.grbSetup.ResumeLayout(False)
        Me.grbTie.ResumeLayout(False)
        Me.pnlSrc.ResumeLayout(False)
        Me.TabBitsStatus.ResumeLayout(False)
        Me.grbBitsSetup.ResumeLayout(False)
        Me.grbBitsInMon.ResumeLayout(False)
        Me.grbBitsOutMon.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents MainTabControl As System.Windows.Forms.TabControl
    Friend WithEvents lblLineCode As valrevexHeader
    Friend WithEvents lblFraming As valrevexHeader
    Friend WithEvents lblLbom As valrevexHeader
    Friend WithEvents LbomA As valrevexComboBox
    Friend WithEvents LbomB As valrevexComboBox
    Friend WithEvents FramingA As valrevexComboBox
    Friend WithEvents FramingB As valrevexComboBox
    Friend WithEvents LineCodeA As valrevexComboBox
    Friend WithEvents LineCodeB As valrevexComboBox
    Friend WithEvents grbSetup As System.Windows.Forms.GroupBox
    Friend WithEvents Mode As valrevexComboBox
    Friend WithEvents lblMode As valrevexHeader
    Friend WithEvents grbTie As System.Windows.Forms.GroupBox
    Friend WithEvents cmTieX As valrevexLabel
    Friend WithEvents cmTieA As valrevexLabel
    Friend WithEvents cmTieB As valrevexLabel
    Friend WithEvents TieX As valrevexLabel
    Friend WithEvents TieA As valrevexLabel
    Friend WithEvents TieB As valrevexLabel
    Friend WithEvents StatusA As valrevexLabel
    Friend WithEvents StatusY As valrevexLabel
    Friend WithEvents TieY As valrevexLabel
    Friend WithEvents cmTieY As valrevexLabel
    Friend WithEvents mTieY As valrevexLabel
    Friend WithEvents mTieX As valrevexLabel
    Friend WithEvents mTieA As valrevexLabel
    Friend WithEvents mTieB As valrevexLabel
    Friend WithEvents FofsY As valrevexLabel
    Friend WithEvents FofsX As valrevexLabel
    Friend WithEvents FofsA As valrevexLabel
    Friend WithEvents FofsB As valrevexLabel
    Friend WithEvents rstTie As valrevexCheckBox
    Friend WithEvents TieTime As valrevexLabel
    Friend WithEvents lblTieTime As valrevexHeader
    Friend WithEvents Clock As valrevexCheckBox
    Friend WithEvents GrbMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents lblPhaseError As valrevexHeader
    Friend WithEvents lblPllVolts As valrevexHeader
    Friend WithEvents lblPllStatus As valrevexHeader
    Friend WithEvents TabTieStatus As System.Windows.Forms.TabPage
    Friend WithEvents TabBitsStatus As System.Windows.Forms.TabPage
    Friend WithEvents SyncSrc As valrevexLabel
    Friend WithEvents lblTIE As valrevexHeader
    Friend WithEvents lblStatus As valrevexHeader
    Friend WithEvents lblCMTIE As valrevexHeader
    Friend WithEvents lblFreqOfs As valrevexHeader
    Friend WithEvents lblMTIE As valrevexHeader
    Friend WithEvents lblBitsBm As System.Windows.Forms.Label
    Friend WithEvents lblBitsAm As System.Windows.Forms.Label
    Friend WithEvents PhaseError As valrevexLabel
    Friend WithEvents VcxoVoltage As valrevexLabel
    Friend WithEvents PllStatus As valrevexLabel
    Friend WithEvents lblTemperature As valrevexHeader
    Friend WithEvents Temperature As valrevexLabel
    Friend WithEvents pnlSrc As System.Windows.Forms.Panel
    Friend WithEvents lblBitsA As System.Windows.Forms.Label
    Friend WithEvents lblBitsB As System.Windows.Forms.Label
    Friend WithEvents lblLineY As System.Windows.Forms.Label
    Friend WithEvents lblAltSync As System.Windows.Forms.Label
    Friend WithEvents lblHoldover As System.Windows.Forms.Label
    Friend WithEvents lblInternal As System.Windows.Forms.Label
    Friend WithEvents lblLineX As System.Windows.Forms.Label
    Friend WithEvents StatusB As valrevexLabel
    Friend WithEvents StatusX As valrevexLabel
    Friend WithEvents FLock As valrevexLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grbBitsOutMon As System.Windows.Forms.GroupBox
    Friend WithEvents BitsOutA As valrevexLabel
    Friend WithEvents BitsOutB As valrevexLabel
    Friend WithEvents lblBitsOutput As valrevexHeader
    Friend WithEvents grbBitsSetup As System.Windows.Forms.GroupBox
    Friend WithEvents grbBitsInMon As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BitsTime As valrevexLabel
    Friend WithEvents lblBitsTime As valrevexHeader
    Friend WithEvents rstBits As valrevexCheckBox
    Friend WithEvents BpvB As valrevexLabel
    Friend WithEvents EsfB As valrevexLabel
    Friend WithEvents BpvA As valrevexLabel
    Friend WithEvents EsfA As valrevexLabel
    Friend WithEvents lblBpv As valrevexHeader
    Friend WithEvents lblEsf As valrevexHeader
    Friend WithEvents BitsInStatusA As valrevexLabel
    Friend WithEvents BitsInStatusB As valrevexLabel
    Friend WithEvents lblBitsInStatus As valrevexHeader
    Friend WithEvents lblLbof As System.Windows.Forms.Label
    Friend WithEvents LbofA As System.Windows.Forms.Label
    Friend WithEvents LbofB As System.Windows.Forms.Label
End Class
