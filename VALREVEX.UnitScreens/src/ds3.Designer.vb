Partial Class ds3
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents grbAddress As System.Windows.Forms.GroupBox
    Friend WithEvents grbUnitMonitor As System.Windows.Forms.GroupBox
    Friend WithEvents grbPrbsTest As System.Windows.Forms.GroupBox
    Friend WithEvents AnalyzerMode As valrevexComboBox
    Friend WithEvents lblAnalyzerMode As valrevexHeader
    Friend WithEvents GenStatusEnabled As valrevexComboBox
    Friend WithEvents LBLGenStatusEnabled As valrevexHeader
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexLabel1 As valrevexLabel
    Friend WithEvents ValrevexHeader1 As valrevexHeader
    Friend WithEvents ValrevexHeader2 As valrevexHeader
    Friend WithEvents ValrevexLabel2 As valrevexLabel
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents ValrevexHeader3 As valrevexHeader
    Friend WithEvents ValrevexLabel3 As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents ValrevexComboBox1 As valrevexComboBox
    Friend WithEvents ValrevexHeader4 As valrevexHeader
    Friend WithEvents ValrevexComboBox2 As valrevexComboBox
    Friend WithEvents ValrevexHeader5 As valrevexHeader
    Friend WithEvents ValrevexLabel4 As valrevexLabel
    Friend WithEvents ValrevexHeader6 As valrevexHeader
    Friend WithEvents ValrevexLabel5 As valrevexLabel
    Friend WithEvents ValrevexComboBox3 As valrevexComboBox
    Friend WithEvents ValrevexHeader7 As valrevexHeader
    Friend WithEvents ValrevexLabel6 As valrevexLabel
    Friend WithEvents ValrevexLabel7 As valrevexLabel
    Friend WithEvents ValrevexHeader8 As valrevexHeader
    Friend WithEvents ValrevexComboBox4 As valrevexComboBox
    Friend WithEvents ValrevexHeader9 As valrevexHeader
    Friend WithEvents ValrevexComboBox5 As valrevexComboBox
    Friend WithEvents ValrevexHeader10 As valrevexHeader
    Friend WithEvents ValrevexComboBox6 As valrevexComboBox
    Friend WithEvents ValrevexHeader11 As valrevexHeader
    Friend WithEvents ValrevexHeader12 As valrevexHeader
    Friend WithEvents ValrevexLabel8 As valrevexLabel
    Friend WithEvents ValrevexLabel9 As valrevexLabel
    Friend WithEvents ValrevexHeader13 As valrevexHeader
    Friend WithEvents ValrevexLabel10 As valrevexLabel
    Friend WithEvents ValrevexHeader14 As valrevexHeader
    Friend WithEvents ValrevexComboBox7 As valrevexComboBox
    Friend WithEvents ValrevexHeader15 As valrevexHeader
    Friend WithEvents ValrevexLabel13 As valrevexLabel
    Friend WithEvents ValrevexHeader18 As valrevexHeader
    Friend WithEvents BpvThreshold As valrevexComboBox
    Friend WithEvents lblBpvThreshold As valrevexHeader
    Friend WithEvents PrbsCount As valrevexLabel
    Friend WithEvents PrbsBer As valrevexLabel
    Friend WithEvents lblPrbs As valrevexHeader
    Friend WithEvents lblPrbsLock As valrevexHeader
    Friend WithEvents PrbsLock As valrevexLabel
    Friend WithEvents BpvCount As valrevexLabel
    Friend WithEvents BpvBer As valrevexLabel
    Friend WithEvents lblBpvCount As valrevexHeader
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Slot As valrevexSpinBoxInt
    Friend WithEvents Shelf As valrevexSpinBoxInt
    Friend WithEvents Rack As valrevexSpinBoxInt
    Friend WithEvents lblSlot As valrevexHeader
    Friend WithEvents lblShelf As valrevexHeader
    Friend WithEvents lblRack As valrevexHeader
    Friend WithEvents ValrevexComboBox8 As valrevexComboBox
    Friend WithEvents ValrevexHeader16 As valrevexHeader
    Friend WithEvents ValrevexComboBox9 As valrevexComboBox
    Friend WithEvents ValrevexHeader17 As valrevexHeader
    Friend WithEvents ValrevexComboBox10 As valrevexComboBox
    Friend WithEvents ValrevexHeader19 As valrevexHeader
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexCheckBox3 As valrevexCheckBox


    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grbAddress = New System.Windows.Forms.GroupBox()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.ValrevexHeader3 = New valrevexHeader()
        Me.ValrevexLabel3 = New valrevexLabel()
        Me.ValrevexHeader2 = New valrevexHeader()
        Me.ValrevexLabel2 = New valrevexLabel()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.grbUnitMonitor = New System.Windows.Forms.GroupBox()
        Me.PrbsLock = New valrevexLabel()
        Me.ValrevexComboBox10 = New valrevexComboBox()
        Me.ValrevexComboBox7 = New valrevexComboBox()
        Me.ValrevexComboBox9 = New valrevexComboBox()
        Me.ValrevexComboBox8 = New valrevexComboBox()
        Me.ValrevexLabel13 = New valrevexLabel()
        Me.ValrevexLabel10 = New valrevexLabel()
        Me.ValrevexLabel9 = New valrevexLabel()
        Me.ValrevexHeader19 = New valrevexHeader()
        Me.ValrevexHeader17 = New valrevexHeader()
        Me.ValrevexHeader16 = New valrevexHeader()
        Me.ValrevexHeader15 = New valrevexHeader()
        Me.ValrevexHeader14 = New valrevexHeader()
        Me.ValrevexHeader13 = New valrevexHeader()
        Me.lblBpvCount = New valrevexHeader()
        Me.PrbsBer = New valrevexLabel()
        Me.BpvBer = New valrevexLabel()
        Me.lblPrbs = New valrevexHeader()
        Me.PrbsCount = New valrevexLabel()
        Me.BpvCount = New valrevexLabel()
        Me.BpvThreshold = New valrevexComboBox()
        Me.lblPrbsLock = New valrevexHeader()
        Me.lblBpvThreshold = New valrevexHeader()
        Me.ValrevexHeader18 = New valrevexHeader()
        Me.grbPrbsTest = New System.Windows.Forms.GroupBox()
        Me.ValrevexHeader12 = New valrevexHeader()
        Me.ValrevexLabel8 = New valrevexLabel()
        Me.ValrevexComboBox6 = New valrevexComboBox()
        Me.ValrevexHeader11 = New valrevexHeader()
        Me.ValrevexComboBox5 = New valrevexComboBox()
        Me.ValrevexHeader10 = New valrevexHeader()
        Me.ValrevexComboBox4 = New valrevexComboBox()
        Me.ValrevexHeader9 = New valrevexHeader()
        Me.GenStatusEnabled = New valrevexComboBox()
        Me.LBLGenStatusEnabled = New valrevexHeader()
        Me.AnalyzerMode = New valrevexComboBox()
        Me.lblAnalyzerMode = New valrevexHeader()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.ValrevexLabel6 = New valrevexLabel()
        Me.ValrevexLabel7 = New valrevexLabel()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.ValrevexLabel5 = New valrevexLabel()
        Me.ValrevexLabel4 = New valrevexLabel()
        Me.ValrevexComboBox2 = New valrevexComboBox()
        Me.ValrevexComboBox1 = New valrevexComboBox()
        Me.ValrevexLabel1 = New valrevexLabel()
        Me.ValrevexHeader8 = New valrevexHeader()
        Me.ValrevexHeader7 = New valrevexHeader()
        Me.ValrevexHeader6 = New valrevexHeader()
        Me.ValrevexHeader5 = New valrevexHeader()
        Me.ValrevexHeader4 = New valrevexHeader()
        Me.ValrevexHeader1 = New valrevexHeader()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Slot = New valrevexSpinBoxInt()
        Me.Shelf = New valrevexSpinBoxInt()
        Me.Rack = New valrevexSpinBoxInt()
        Me.lblSlot = New valrevexHeader()
        Me.lblShelf = New valrevexHeader()
        Me.lblRack = New valrevexHeader()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.ValrevexCheckBox3 = New valrevexCheckBox()
        Me.grbAddress.SuspendLayout()
        Me.grbUnitMonitor.SuspendLayout()
        Me.grbPrbsTest.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "DS3 Mapper (86491-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 395)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(500, 48)
        Me.lblHelp.TabIndex = 73
        '
        'grbAddress
        '
        Me.grbAddress.Controls.Add(Me.UnitTemperature)
        Me.grbAddress.Controls.Add(Me.lblUnitTemperature)
        Me.grbAddress.Controls.Add(Me.ValrevexHeader3)
        Me.grbAddress.Controls.Add(Me.ValrevexLabel3)
        Me.grbAddress.Controls.Add(Me.ValrevexHeader2)
        Me.grbAddress.Controls.Add(Me.ValrevexLabel2)
        Me.grbAddress.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbAddress.Controls.Add(Me.OpticRcvLevel)
        Me.grbAddress.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbAddress.Location = New System.Drawing.Point(252, 170)
        Me.grbAddress.Name = "grbAddress"
        Me.grbAddress.Size = New System.Drawing.Size(239, 102)
        Me.grbAddress.TabIndex = 55
        Me.grbAddress.TabStop = False
        Me.grbAddress.Text = "Monitor"
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(122, 75)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(111, 21)
        Me.UnitTemperature.TabIndex = 63
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "Temperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 75)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(111, 21)
        Me.lblUnitTemperature.TabIndex = 62
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "Temperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'ValrevexHeader3
        '
        Me.ValrevexHeader3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader3.Location = New System.Drawing.Point(8, 54)
        Me.ValrevexHeader3.Name = "ValrevexHeader3"
        Me.ValrevexHeader3.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader3.TabIndex = 60
        Me.ValrevexHeader3.Text = "PLL Voltage"
        Me.ValrevexHeader3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader3.valrevexDpName = "PllVoltage"
        Me.ValrevexHeader3.valrevexGrpIndex = 1
        '
        'ValrevexLabel3
        '
        Me.ValrevexLabel3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel3.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel3.Location = New System.Drawing.Point(122, 54)
        Me.ValrevexLabel3.Name = "ValrevexLabel3"
        Me.ValrevexLabel3.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexLabel3.TabIndex = 61
        Me.ValrevexLabel3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel3.valrevexDisableBackColor = False
        Me.ValrevexLabel3.valrevexDisableText = False
        Me.ValrevexLabel3.valrevexDpName = "PllVoltage"
        Me.ValrevexLabel3.valrevexGrpIndex = 1
        '
        'ValrevexHeader2
        '
        Me.ValrevexHeader2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader2.Location = New System.Drawing.Point(8, 33)
        Me.ValrevexHeader2.Name = "ValrevexHeader2"
        Me.ValrevexHeader2.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader2.TabIndex = 58
        Me.ValrevexHeader2.Text = "JMUX Configuration"
        Me.ValrevexHeader2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader2.valrevexDpName = "JmuxConfig"
        Me.ValrevexHeader2.valrevexGrpIndex = 1
        '
        'ValrevexLabel2
        '
        Me.ValrevexLabel2.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel2.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel2.Location = New System.Drawing.Point(122, 33)
        Me.ValrevexLabel2.Name = "ValrevexLabel2"
        Me.ValrevexLabel2.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexLabel2.TabIndex = 59
        Me.ValrevexLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel2.valrevexDisableBackColor = False
        Me.ValrevexLabel2.valrevexDisableText = False
        Me.ValrevexLabel2.valrevexDpName = "JmuxConfig"
        Me.ValrevexLabel2.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 12)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(111, 21)
        Me.lblOpticRcvLevel.TabIndex = 56
        Me.lblOpticRcvLevel.Text = "JMUX Port"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "JmuxPort"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
        Me.OpticRcvLevel.Location = New System.Drawing.Point(122, 12)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(111, 21)
        Me.OpticRcvLevel.TabIndex = 57
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = False
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "JmuxPort"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'grbUnitMonitor
        '
        Me.grbUnitMonitor.Controls.Add(Me.PrbsLock)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexComboBox10)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexComboBox7)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexComboBox9)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexComboBox8)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel13)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel10)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexLabel9)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader19)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader17)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader16)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader15)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader14)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader13)
        Me.grbUnitMonitor.Controls.Add(Me.lblBpvCount)
        Me.grbUnitMonitor.Controls.Add(Me.PrbsBer)
        Me.grbUnitMonitor.Controls.Add(Me.BpvBer)
        Me.grbUnitMonitor.Controls.Add(Me.lblPrbs)
        Me.grbUnitMonitor.Controls.Add(Me.PrbsCount)
        Me.grbUnitMonitor.Controls.Add(Me.BpvCount)
        Me.grbUnitMonitor.Controls.Add(Me.BpvThreshold)
        Me.grbUnitMonitor.Controls.Add(Me.lblPrbsLock)
        Me.grbUnitMonitor.Controls.Add(Me.lblBpvThreshold)
        Me.grbUnitMonitor.Controls.Add(Me.ValrevexHeader18)
        Me.grbUnitMonitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbUnitMonitor.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbUnitMonitor.Location = New System.Drawing.Point(8, 170)
        Me.grbUnitMonitor.Name = "grbUnitMonitor"
        Me.grbUnitMonitor.Size = New System.Drawing.Size(234, 221)
        Me.grbUnitMonitor.TabIndex = 17
        Me.grbUnitMonitor.TabStop = False
        Me.grbUnitMonitor.Text = "DS3"
        '
        'PrbsLock
        '
        Me.PrbsLock.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsLock.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsLock.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsLock.ForeColor = System.Drawing.Color.Black
        Me.PrbsLock.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsLock.Location = New System.Drawing.Point(108, 138)
        Me.PrbsLock.Name = "PrbsLock"
        Me.PrbsLock.Size = New System.Drawing.Size(117, 21)
        Me.PrbsLock.TabIndex = 36
        Me.PrbsLock.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsLock.valrevexDisableBackColor = False
        Me.PrbsLock.valrevexDisableText = False
        Me.PrbsLock.valrevexDpName = "PrbsLock"
        Me.PrbsLock.valrevexGrpIndex = 1
        Me.PrbsLock.Visible = False
        '
        'ValrevexComboBox10
        '
        Me.ValrevexComboBox10.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox10.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox10.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox10.ItemHeight = 13
        Me.ValrevexComboBox10.Location = New System.Drawing.Point(108, 180)
        Me.ValrevexComboBox10.MaxDropDownItems = 15
        Me.ValrevexComboBox10.Name = "ValrevexComboBox10"
        Me.ValrevexComboBox10.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox10.TabIndex = 41
        Me.ValrevexComboBox10.valrevexDisableText = False
        Me.ValrevexComboBox10.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox10.valrevexDpMax = 0
        Me.ValrevexComboBox10.valrevexDpMin = 0
        Me.ValrevexComboBox10.valrevexDpName = "SwitchOnRlos"
        Me.ValrevexComboBox10.valrevexGrpIndex = 1
        '
        'ValrevexComboBox7
        '
        Me.ValrevexComboBox7.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox7.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox7.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox7.ItemHeight = 13
        Me.ValrevexComboBox7.Location = New System.Drawing.Point(108, 96)
        Me.ValrevexComboBox7.MaxDropDownItems = 15
        Me.ValrevexComboBox7.Name = "ValrevexComboBox7"
        Me.ValrevexComboBox7.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox7.TabIndex = 27
        Me.ValrevexComboBox7.valrevexDisableText = False
        Me.ValrevexComboBox7.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox7.valrevexDpMax = 0
        Me.ValrevexComboBox7.valrevexDpMin = 0
        Me.ValrevexComboBox7.valrevexDpName = "Lbo"
        Me.ValrevexComboBox7.valrevexGrpIndex = 1
        '
        'ValrevexComboBox9
        '
        Me.ValrevexComboBox9.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox9.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox9.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox9.ItemHeight = 13
        Me.ValrevexComboBox9.Location = New System.Drawing.Point(108, 75)
        Me.ValrevexComboBox9.MaxDropDownItems = 15
        Me.ValrevexComboBox9.Name = "ValrevexComboBox9"
        Me.ValrevexComboBox9.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox9.TabIndex = 25
        Me.ValrevexComboBox9.valrevexDisableText = False
        Me.ValrevexComboBox9.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox9.valrevexDpMax = 0
        Me.ValrevexComboBox9.valrevexDpMin = 0
        Me.ValrevexComboBox9.valrevexDpName = "LosAlertMode"
        Me.ValrevexComboBox9.valrevexGrpIndex = 1
        '
        'ValrevexComboBox8
        '
        Me.ValrevexComboBox8.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox8.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox8.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox8.ItemHeight = 13
        Me.ValrevexComboBox8.Location = New System.Drawing.Point(108, 33)
        Me.ValrevexComboBox8.MaxDropDownItems = 15
        Me.ValrevexComboBox8.Name = "ValrevexComboBox8"
        Me.ValrevexComboBox8.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox8.TabIndex = 21
        Me.ValrevexComboBox8.valrevexDisableText = False
        Me.ValrevexComboBox8.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox8.valrevexDpMax = 0
        Me.ValrevexComboBox8.valrevexDpMin = 0
        Me.ValrevexComboBox8.valrevexDpName = "ForceAis"
        Me.ValrevexComboBox8.valrevexGrpIndex = 1
        '
        'ValrevexLabel13
        '
        Me.ValrevexLabel13.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel13.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel13.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel13.Location = New System.Drawing.Point(108, 159)
        Me.ValrevexLabel13.Name = "ValrevexLabel13"
        Me.ValrevexLabel13.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexLabel13.TabIndex = 39
        Me.ValrevexLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel13.valrevexDisableBackColor = False
        Me.ValrevexLabel13.valrevexDisableText = False
        Me.ValrevexLabel13.valrevexDpName = "RemoteInput"
        Me.ValrevexLabel13.valrevexGrpIndex = 1
        '
        'ValrevexLabel10
        '
        Me.ValrevexLabel10.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel10.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel10.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel10.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel10.Location = New System.Drawing.Point(108, 54)
        Me.ValrevexLabel10.Name = "ValrevexLabel10"
        Me.ValrevexLabel10.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexLabel10.TabIndex = 23
        Me.ValrevexLabel10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel10.valrevexDisableBackColor = False
        Me.ValrevexLabel10.valrevexDisableText = False
        Me.ValrevexLabel10.valrevexDpName = "LocalInput"
        Me.ValrevexLabel10.valrevexGrpIndex = 1
        '
        'ValrevexLabel9
        '
        Me.ValrevexLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel9.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel9.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel9.Location = New System.Drawing.Point(108, 12)
        Me.ValrevexLabel9.Name = "ValrevexLabel9"
        Me.ValrevexLabel9.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexLabel9.TabIndex = 19
        Me.ValrevexLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel9.valrevexDisableBackColor = False
        Me.ValrevexLabel9.valrevexDisableText = False
        Me.ValrevexLabel9.valrevexDpName = "LocalOutput"
        Me.ValrevexLabel9.valrevexGrpIndex = 1
        '
        'ValrevexHeader19
        '
        Me.ValrevexHeader19.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader19.Location = New System.Drawing.Point(15, 180)
        Me.ValrevexHeader19.Name = "ValrevexHeader19"
        Me.ValrevexHeader19.Size = New System.Drawing.Size(101, 33)
        Me.ValrevexHeader19.TabIndex = 40
        Me.ValrevexHeader19.Text = "Switch on Remote LOS"
        Me.ValrevexHeader19.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader19.valrevexDpName = "SwitchOnRlos"
        Me.ValrevexHeader19.valrevexGrpIndex = 1
        '
        'ValrevexHeader17
        '
        Me.ValrevexHeader17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader17.Location = New System.Drawing.Point(15, 75)
        Me.ValrevexHeader17.Name = "ValrevexHeader17"
        Me.ValrevexHeader17.Size = New System.Drawing.Size(101, 21)
        Me.ValrevexHeader17.TabIndex = 24
        Me.ValrevexHeader17.Text = "Alert on LOS"
        Me.ValrevexHeader17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader17.valrevexDpName = "LosAlertMode"
        Me.ValrevexHeader17.valrevexGrpIndex = 1
        '
        'ValrevexHeader16
        '
        Me.ValrevexHeader16.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader16.Location = New System.Drawing.Point(15, 33)
        Me.ValrevexHeader16.Name = "ValrevexHeader16"
        Me.ValrevexHeader16.Size = New System.Drawing.Size(101, 21)
        Me.ValrevexHeader16.TabIndex = 20
        Me.ValrevexHeader16.Text = "Force Offline"
        Me.ValrevexHeader16.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader16.valrevexDpName = "ForceAis"
        Me.ValrevexHeader16.valrevexGrpIndex = 1
        '
        'ValrevexHeader15
        '
        Me.ValrevexHeader15.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader15.Location = New System.Drawing.Point(8, 96)
        Me.ValrevexHeader15.Name = "ValrevexHeader15"
        Me.ValrevexHeader15.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader15.TabIndex = 26
        Me.ValrevexHeader15.Text = "Line Build Out"
        Me.ValrevexHeader15.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader15.valrevexDpName = "Lbo"
        Me.ValrevexHeader15.valrevexGrpIndex = 1
        '
        'ValrevexHeader14
        '
        Me.ValrevexHeader14.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader14.Location = New System.Drawing.Point(8, 54)
        Me.ValrevexHeader14.Name = "ValrevexHeader14"
        Me.ValrevexHeader14.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader14.TabIndex = 22
        Me.ValrevexHeader14.Text = "Local Input"
        Me.ValrevexHeader14.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader14.valrevexDpName = "LocalInput"
        Me.ValrevexHeader14.valrevexGrpIndex = 1
        '
        'ValrevexHeader13
        '
        Me.ValrevexHeader13.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader13.Location = New System.Drawing.Point(8, 12)
        Me.ValrevexHeader13.Name = "ValrevexHeader13"
        Me.ValrevexHeader13.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader13.TabIndex = 18
        Me.ValrevexHeader13.Text = "Local Output"
        Me.ValrevexHeader13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader13.valrevexDpName = "LocalOutput"
        Me.ValrevexHeader13.valrevexGrpIndex = 1
        '
        'lblBpvCount
        '
        Me.lblBpvCount.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblBpvCount.Location = New System.Drawing.Point(8, 117)
        Me.lblBpvCount.Name = "lblBpvCount"
        Me.lblBpvCount.Size = New System.Drawing.Size(100, 21)
        Me.lblBpvCount.TabIndex = 29
        Me.lblBpvCount.Text = "BPV Errors"
        Me.lblBpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvCount.valrevexDpName = "BpvCount"
        Me.lblBpvCount.valrevexGrpIndex = 1
        '
        'PrbsBer
        '
        Me.PrbsBer.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsBer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsBer.ForeColor = System.Drawing.Color.Black
        Me.PrbsBer.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsBer.Location = New System.Drawing.Point(108, 117)
        Me.PrbsBer.Name = "PrbsBer"
        Me.PrbsBer.Size = New System.Drawing.Size(64, 21)
        Me.PrbsBer.TabIndex = 30
        Me.PrbsBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsBer.valrevexDisableBackColor = False
        Me.PrbsBer.valrevexDisableText = False
        Me.PrbsBer.valrevexDpName = "PrbsBer"
        Me.PrbsBer.valrevexGrpIndex = 1
        Me.PrbsBer.Visible = False
        '
        'BpvBer
        '
        Me.BpvBer.BackColor = System.Drawing.SystemColors.Control
        Me.BpvBer.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvBer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvBer.ForeColor = System.Drawing.Color.Black
        Me.BpvBer.FormatToType = valrevexLabel.FormatType.None
        Me.BpvBer.Location = New System.Drawing.Point(108, 117)
        Me.BpvBer.Name = "BpvBer"
        Me.BpvBer.Size = New System.Drawing.Size(64, 21)
        Me.BpvBer.TabIndex = 32
        Me.BpvBer.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvBer.valrevexDisableBackColor = False
        Me.BpvBer.valrevexDisableText = False
        Me.BpvBer.valrevexDpName = "BpvBer"
        Me.BpvBer.valrevexGrpIndex = 1
        '
        'lblPrbs
        '
        Me.lblPrbs.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.lblPrbs.Location = New System.Drawing.Point(8, 117)
        Me.lblPrbs.Name = "lblPrbs"
        Me.lblPrbs.Size = New System.Drawing.Size(104, 21)
        Me.lblPrbs.TabIndex = 28
        Me.lblPrbs.Text = "PRBS Errors"
        Me.lblPrbs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbs.valrevexDpName = "PrbsCount"
        Me.lblPrbs.valrevexGrpIndex = 1
        Me.lblPrbs.Visible = False
        '
        'PrbsCount
        '
        Me.PrbsCount.BackColor = System.Drawing.SystemColors.Control
        Me.PrbsCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PrbsCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PrbsCount.ForeColor = System.Drawing.Color.Black
        Me.PrbsCount.FormatToType = valrevexLabel.FormatType.None
        Me.PrbsCount.Location = New System.Drawing.Point(172, 117)
        Me.PrbsCount.Name = "PrbsCount"
        Me.PrbsCount.Size = New System.Drawing.Size(53, 21)
        Me.PrbsCount.TabIndex = 31
        Me.PrbsCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PrbsCount.valrevexDisableBackColor = False
        Me.PrbsCount.valrevexDisableText = False
        Me.PrbsCount.valrevexDpName = "PrbsCount"
        Me.PrbsCount.valrevexGrpIndex = 1
        Me.PrbsCount.Visible = False
        '
        'BpvCount
        '
        Me.BpvCount.BackColor = System.Drawing.SystemColors.Control
        Me.BpvCount.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvCount.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvCount.ForeColor = System.Drawing.Color.Black
        Me.BpvCount.FormatToType = valrevexLabel.FormatType.None
        Me.BpvCount.Location = New System.Drawing.Point(172, 117)
        Me.BpvCount.Name = "BpvCount"
        Me.BpvCount.Size = New System.Drawing.Size(53, 21)
        Me.BpvCount.TabIndex = 33
        Me.BpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvCount.valrevexDisableBackColor = False
        Me.BpvCount.valrevexDisableText = False
        Me.BpvCount.valrevexDpName = "BpvCount"
        Me.BpvCount.valrevexGrpIndex = 1
        '
        'BpvThreshold
        '
        Me.BpvThreshold.BackColor = System.Drawing.SystemColors.Window
        Me.BpvThreshold.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BpvThreshold.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvThreshold.ForeColor = System.Drawing.Color.Black
        Me.BpvThreshold.FormatToType = valrevexComboBox.FormatType.None
        Me.BpvThreshold.ItemHeight = 13
        Me.BpvThreshold.Location = New System.Drawing.Point(108, 138)
        Me.BpvThreshold.MaxDropDownItems = 15
        Me.BpvThreshold.Name = "BpvThreshold"
        Me.BpvThreshold.Size = New System.Drawing.Size(117, 21)
        Me.BpvThreshold.TabIndex = 37
        Me.BpvThreshold.valrevexDisableText = False
        Me.BpvThreshold.valrevexDpAdditionalValue = "0"
        Me.BpvThreshold.valrevexDpMax = 0
        Me.BpvThreshold.valrevexDpMin = 0
        Me.BpvThreshold.valrevexDpName = "BpvThreshold"
        Me.BpvThreshold.valrevexGrpIndex = 1
        '
        'lblPrbsLock
        '
        Me.lblPrbsLock.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPrbsLock.Location = New System.Drawing.Point(8, 138)
        Me.lblPrbsLock.Name = "lblPrbsLock"
        Me.lblPrbsLock.Size = New System.Drawing.Size(104, 21)
        Me.lblPrbsLock.TabIndex = 34
        Me.lblPrbsLock.Text = "PRBS Lock"
        Me.lblPrbsLock.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPrbsLock.valrevexDpName = "PrbsLock"
        Me.lblPrbsLock.valrevexGrpIndex = 1
        Me.lblPrbsLock.Visible = False
        '
        'lblBpvThreshold
        '
        Me.lblBpvThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvThreshold.Location = New System.Drawing.Point(8, 138)
        Me.lblBpvThreshold.Name = "lblBpvThreshold"
        Me.lblBpvThreshold.Size = New System.Drawing.Size(104, 21)
        Me.lblBpvThreshold.TabIndex = 35
        Me.lblBpvThreshold.Text = "BPV Threshold"
        Me.lblBpvThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvThreshold.valrevexDpName = "BpvThreshold"
        Me.lblBpvThreshold.valrevexGrpIndex = 1
        Me.lblBpvThreshold.Visible = False
        '
        'ValrevexHeader18
        '
        Me.ValrevexHeader18.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader18.Location = New System.Drawing.Point(8, 159)
        Me.ValrevexHeader18.Name = "ValrevexHeader18"
        Me.ValrevexHeader18.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader18.TabIndex = 38
        Me.ValrevexHeader18.Text = "Remote Input"
        Me.ValrevexHeader18.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader18.valrevexDpName = "RemoteInput"
        Me.ValrevexHeader18.valrevexGrpIndex = 1
        '
        'grbPrbsTest
        '
        Me.grbPrbsTest.Controls.Add(Me.ValrevexHeader12)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexLabel8)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexComboBox6)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexHeader11)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexComboBox5)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexHeader10)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexComboBox4)
        Me.grbPrbsTest.Controls.Add(Me.ValrevexHeader9)
        Me.grbPrbsTest.Controls.Add(Me.GenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.LBLGenStatusEnabled)
        Me.grbPrbsTest.Controls.Add(Me.AnalyzerMode)
        Me.grbPrbsTest.Controls.Add(Me.lblAnalyzerMode)
        Me.grbPrbsTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPrbsTest.Location = New System.Drawing.Point(252, 24)
        Me.grbPrbsTest.Name = "grbPrbsTest"
        Me.grbPrbsTest.Size = New System.Drawing.Size(239, 145)
        Me.grbPrbsTest.TabIndex = 42
        Me.grbPrbsTest.TabStop = False
        Me.grbPrbsTest.Text = "Test Setup"
        '
        'ValrevexHeader12
        '
        Me.ValrevexHeader12.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader12.Location = New System.Drawing.Point(8, 118)
        Me.ValrevexHeader12.Name = "ValrevexHeader12"
        Me.ValrevexHeader12.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader12.TabIndex = 53
        Me.ValrevexHeader12.Text = "POH H4 RCV"
        Me.ValrevexHeader12.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader12.valrevexDpName = "TestRcvByte"
        Me.ValrevexHeader12.valrevexGrpIndex = 1
        '
        'ValrevexLabel8
        '
        Me.ValrevexLabel8.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel8.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel8.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel8.Location = New System.Drawing.Point(122, 118)
        Me.ValrevexLabel8.Name = "ValrevexLabel8"
        Me.ValrevexLabel8.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexLabel8.TabIndex = 54
        Me.ValrevexLabel8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel8.valrevexDisableBackColor = False
        Me.ValrevexLabel8.valrevexDisableText = False
        Me.ValrevexLabel8.valrevexDpName = "TestRcvByte"
        Me.ValrevexLabel8.valrevexGrpIndex = 1
        '
        'ValrevexComboBox6
        '
        Me.ValrevexComboBox6.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox6.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox6.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox6.ItemHeight = 13
        Me.ValrevexComboBox6.Location = New System.Drawing.Point(122, 96)
        Me.ValrevexComboBox6.MaxDropDownItems = 15
        Me.ValrevexComboBox6.Name = "ValrevexComboBox6"
        Me.ValrevexComboBox6.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexComboBox6.TabIndex = 52
        Me.ValrevexComboBox6.valrevexDisableText = False
        Me.ValrevexComboBox6.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox6.valrevexDpMax = 0
        Me.ValrevexComboBox6.valrevexDpMin = 0
        Me.ValrevexComboBox6.valrevexDpName = "TestXmtByte"
        Me.ValrevexComboBox6.valrevexGrpIndex = 1
        '
        'ValrevexHeader11
        '
        Me.ValrevexHeader11.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader11.Location = New System.Drawing.Point(8, 96)
        Me.ValrevexHeader11.Name = "ValrevexHeader11"
        Me.ValrevexHeader11.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader11.TabIndex = 51
        Me.ValrevexHeader11.Text = "POH H4 XMT"
        Me.ValrevexHeader11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader11.valrevexDpName = "TestXmtByte"
        Me.ValrevexHeader11.valrevexGrpIndex = 1
        '
        'ValrevexComboBox5
        '
        Me.ValrevexComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox5.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox5.ItemHeight = 13
        Me.ValrevexComboBox5.Location = New System.Drawing.Point(122, 75)
        Me.ValrevexComboBox5.MaxDropDownItems = 15
        Me.ValrevexComboBox5.Name = "ValrevexComboBox5"
        Me.ValrevexComboBox5.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexComboBox5.TabIndex = 50
        Me.ValrevexComboBox5.valrevexDisableText = False
        Me.ValrevexComboBox5.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox5.valrevexDpMax = 0
        Me.ValrevexComboBox5.valrevexDpMin = 0
        Me.ValrevexComboBox5.valrevexDpName = "Loopback"
        Me.ValrevexComboBox5.valrevexGrpIndex = 1
        '
        'ValrevexHeader10
        '
        Me.ValrevexHeader10.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader10.Location = New System.Drawing.Point(8, 75)
        Me.ValrevexHeader10.Name = "ValrevexHeader10"
        Me.ValrevexHeader10.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader10.TabIndex = 49
        Me.ValrevexHeader10.Text = "Loopback"
        Me.ValrevexHeader10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader10.valrevexDpName = "Loopback"
        Me.ValrevexHeader10.valrevexGrpIndex = 1
        '
        'ValrevexComboBox4
        '
        Me.ValrevexComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox4.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox4.ItemHeight = 13
        Me.ValrevexComboBox4.Location = New System.Drawing.Point(122, 54)
        Me.ValrevexComboBox4.MaxDropDownItems = 15
        Me.ValrevexComboBox4.Name = "ValrevexComboBox4"
        Me.ValrevexComboBox4.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexComboBox4.TabIndex = 48
        Me.ValrevexComboBox4.valrevexDisableText = False
        Me.ValrevexComboBox4.valrevexDpAdditionalValue = "-"
        Me.ValrevexComboBox4.valrevexDpMax = 0
        Me.ValrevexComboBox4.valrevexDpMin = 0
        Me.ValrevexComboBox4.valrevexDpName = "PrbsPattern"
        Me.ValrevexComboBox4.valrevexGrpIndex = 1
        '
        'ValrevexHeader9
        '
        Me.ValrevexHeader9.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader9.Location = New System.Drawing.Point(8, 54)
        Me.ValrevexHeader9.Name = "ValrevexHeader9"
        Me.ValrevexHeader9.Size = New System.Drawing.Size(111, 21)
        Me.ValrevexHeader9.TabIndex = 47
        Me.ValrevexHeader9.Text = "PRBS Pattern"
        Me.ValrevexHeader9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader9.valrevexDpName = "PrbsPattern"
        Me.ValrevexHeader9.valrevexGrpIndex = 1
        '
        'GenStatusEnabled
        '
        Me.GenStatusEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.GenStatusEnabled.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.GenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GenStatusEnabled.ForeColor = System.Drawing.Color.Black
        Me.GenStatusEnabled.FormatToType = valrevexComboBox.FormatType.None
        Me.GenStatusEnabled.ItemHeight = 13
        Me.GenStatusEnabled.Location = New System.Drawing.Point(122, 12)
        Me.GenStatusEnabled.MaxDropDownItems = 15
        Me.GenStatusEnabled.Name = "GenStatusEnabled"
        Me.GenStatusEnabled.Size = New System.Drawing.Size(111, 21)
        Me.GenStatusEnabled.TabIndex = 44
        Me.GenStatusEnabled.valrevexDisableText = False
        Me.GenStatusEnabled.valrevexDpAdditionalValue = "0"
        Me.GenStatusEnabled.valrevexDpMax = 0
        Me.GenStatusEnabled.valrevexDpMin = 0
        Me.GenStatusEnabled.valrevexDpName = "PrbsGenMode"
        Me.GenStatusEnabled.valrevexGrpIndex = 1
        '
        'LBLGenStatusEnabled
        '
        Me.LBLGenStatusEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LBLGenStatusEnabled.Location = New System.Drawing.Point(8, 12)
        Me.LBLGenStatusEnabled.Name = "LBLGenStatusEnabled"
        Me.LBLGenStatusEnabled.Size = New System.Drawing.Size(111, 21)
        Me.LBLGenStatusEnabled.TabIndex = 43
        Me.LBLGenStatusEnabled.Text = "PRBS Generator"
        Me.LBLGenStatusEnabled.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LBLGenStatusEnabled.valrevexDpName = "PrbsGenMode"
        Me.LBLGenStatusEnabled.valrevexGrpIndex = 1
        '
        'AnalyzerMode
        '
        Me.AnalyzerMode.BackColor = System.Drawing.SystemColors.Window
        Me.AnalyzerMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.AnalyzerMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AnalyzerMode.ForeColor = System.Drawing.Color.Black
        Me.AnalyzerMode.FormatToType = valrevexComboBox.FormatType.None
        Me.AnalyzerMode.ItemHeight = 13
        Me.AnalyzerMode.Location = New System.Drawing.Point(122, 33)
        Me.AnalyzerMode.MaxDropDownItems = 15
        Me.AnalyzerMode.Name = "AnalyzerMode"
        Me.AnalyzerMode.Size = New System.Drawing.Size(111, 21)
        Me.AnalyzerMode.TabIndex = 46
        Me.AnalyzerMode.valrevexDisableText = False
        Me.AnalyzerMode.valrevexDpAdditionalValue = "-"
        Me.AnalyzerMode.valrevexDpMax = 0
        Me.AnalyzerMode.valrevexDpMin = 0
        Me.AnalyzerMode.valrevexDpName = "PrbsAnalyzer"
        Me.AnalyzerMode.valrevexGrpIndex = 1
        '
        'lblAnalyzerMode
        '
        Me.lblAnalyzerMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAnalyzerMode.Location = New System.Drawing.Point(8, 33)
        Me.lblAnalyzerMode.Name = "lblAnalyzerMode"
        Me.lblAnalyzerMode.Size = New System.Drawing.Size(111, 21)
        Me.lblAnalyzerMode.TabIndex = 45
        Me.lblAnalyzerMode.Text = "PRBS Analyzer"
        Me.lblAnalyzerMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblAnalyzerMode.valrevexDpName = "PrbsAnalyzer"
        Me.lblAnalyzerMode.valrevexGrpIndex = 1
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.ValrevexLabel6)
        Me.grbSonet.Controls.Add(Me.ValrevexLabel7)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox3)
        Me.grbSonet.Controls.Add(Me.ValrevexLabel5)
        Me.grbSonet.Controls.Add(Me.ValrevexLabel4)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox2)
        Me.grbSonet.Controls.Add(Me.ValrevexComboBox1)
        Me.grbSonet.Controls.Add(Me.ValrevexLabel1)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader8)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader7)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader6)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader5)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader4)
        Me.grbSonet.Controls.Add(Me.ValrevexHeader1)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(8, 24)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(234, 145)
        Me.grbSonet.TabIndex = 2
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = "SONET"
        '
        'ValrevexLabel6
        '
        Me.ValrevexLabel6.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel6.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel6.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel6.Location = New System.Drawing.Point(172, 118)
        Me.ValrevexLabel6.Name = "ValrevexLabel6"
        Me.ValrevexLabel6.Size = New System.Drawing.Size(53, 21)
        Me.ValrevexLabel6.TabIndex = 16
        Me.ValrevexLabel6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel6.valrevexDisableBackColor = False
        Me.ValrevexLabel6.valrevexDisableText = False
        Me.ValrevexLabel6.valrevexDpName = "FebeCount"
        Me.ValrevexLabel6.valrevexGrpIndex = 1
        '
        'ValrevexLabel7
        '
        Me.ValrevexLabel7.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel7.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel7.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel7.Location = New System.Drawing.Point(108, 118)
        Me.ValrevexLabel7.Name = "ValrevexLabel7"
        Me.ValrevexLabel7.Size = New System.Drawing.Size(64, 21)
        Me.ValrevexLabel7.TabIndex = 15
        Me.ValrevexLabel7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel7.valrevexDisableBackColor = False
        Me.ValrevexLabel7.valrevexDisableText = False
        Me.ValrevexLabel7.valrevexDpName = "FebeBer"
        Me.ValrevexLabel7.valrevexGrpIndex = 1
        '
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox3.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox3.ItemHeight = 13
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(108, 96)
        Me.ValrevexComboBox3.MaxDropDownItems = 15
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox3.TabIndex = 13
        Me.ValrevexComboBox3.valrevexDisableText = False
        Me.ValrevexComboBox3.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox3.valrevexDpMax = 0
        Me.ValrevexComboBox3.valrevexDpMin = 0
        Me.ValrevexComboBox3.valrevexDpName = "B3BerThreshold"
        Me.ValrevexComboBox3.valrevexGrpIndex = 1
        '
        'ValrevexLabel5
        '
        Me.ValrevexLabel5.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel5.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel5.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel5.Location = New System.Drawing.Point(172, 75)
        Me.ValrevexLabel5.Name = "ValrevexLabel5"
        Me.ValrevexLabel5.Size = New System.Drawing.Size(53, 21)
        Me.ValrevexLabel5.TabIndex = 11
        Me.ValrevexLabel5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel5.valrevexDisableBackColor = False
        Me.ValrevexLabel5.valrevexDisableText = False
        Me.ValrevexLabel5.valrevexDpName = "B3Count"
        Me.ValrevexLabel5.valrevexGrpIndex = 1
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel4.Location = New System.Drawing.Point(108, 75)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(64, 21)
        Me.ValrevexLabel4.TabIndex = 10
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "B3Ber"
        Me.ValrevexLabel4.valrevexGrpIndex = 1
        '
        'ValrevexComboBox2
        '
        Me.ValrevexComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox2.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox2.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox2.ItemHeight = 13
        Me.ValrevexComboBox2.Location = New System.Drawing.Point(108, 54)
        Me.ValrevexComboBox2.MaxDropDownItems = 15
        Me.ValrevexComboBox2.Name = "ValrevexComboBox2"
        Me.ValrevexComboBox2.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox2.TabIndex = 8
        Me.ValrevexComboBox2.valrevexDisableText = False
        Me.ValrevexComboBox2.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox2.valrevexDpMax = 0
        Me.ValrevexComboBox2.valrevexDpMin = 0
        Me.ValrevexComboBox2.valrevexDpName = "JvtSOY"
        Me.ValrevexComboBox2.valrevexGrpIndex = 1
        '
        'ValrevexComboBox1
        '
        Me.ValrevexComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox1.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox1.ItemHeight = 13
        Me.ValrevexComboBox1.Location = New System.Drawing.Point(108, 33)
        Me.ValrevexComboBox1.MaxDropDownItems = 15
        Me.ValrevexComboBox1.Name = "ValrevexComboBox1"
        Me.ValrevexComboBox1.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexComboBox1.TabIndex = 6
        Me.ValrevexComboBox1.valrevexDisableText = False
        Me.ValrevexComboBox1.valrevexDpAdditionalValue = "0"
        Me.ValrevexComboBox1.valrevexDpMax = 0
        Me.ValrevexComboBox1.valrevexDpMin = 0
        Me.ValrevexComboBox1.valrevexDpName = "Priority"
        Me.ValrevexComboBox1.valrevexGrpIndex = 1
        '
        'ValrevexLabel1
        '
        Me.ValrevexLabel1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexLabel1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel1.FormatToType = valrevexLabel.FormatType.None
        Me.ValrevexLabel1.Location = New System.Drawing.Point(108, 12)
        Me.ValrevexLabel1.Name = "ValrevexLabel1"
        Me.ValrevexLabel1.Size = New System.Drawing.Size(117, 21)
        Me.ValrevexLabel1.TabIndex = 4
        Me.ValrevexLabel1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexLabel1.valrevexDisableBackColor = False
        Me.ValrevexLabel1.valrevexDisableText = False
        Me.ValrevexLabel1.valrevexDpName = "Unit Status"
        Me.ValrevexLabel1.valrevexGrpIndex = 1
        '
        'ValrevexHeader8
        '
        Me.ValrevexHeader8.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader8.Location = New System.Drawing.Point(8, 118)
        Me.ValrevexHeader8.Name = "ValrevexHeader8"
        Me.ValrevexHeader8.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader8.TabIndex = 14
        Me.ValrevexHeader8.Text = "Remote Errors"
        Me.ValrevexHeader8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader8.valrevexDpName = "FebeCount"
        Me.ValrevexHeader8.valrevexGrpIndex = 1
        '
        'ValrevexHeader7
        '
        Me.ValrevexHeader7.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader7.Location = New System.Drawing.Point(8, 96)
        Me.ValrevexHeader7.Name = "ValrevexHeader7"
        Me.ValrevexHeader7.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader7.TabIndex = 12
        Me.ValrevexHeader7.Text = "B3 Threshold"
        Me.ValrevexHeader7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader7.valrevexDpName = "B3BerThreshold"
        Me.ValrevexHeader7.valrevexGrpIndex = 1
        '
        'ValrevexHeader6
        '
        Me.ValrevexHeader6.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader6.Location = New System.Drawing.Point(8, 75)
        Me.ValrevexHeader6.Name = "ValrevexHeader6"
        Me.ValrevexHeader6.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader6.TabIndex = 9
        Me.ValrevexHeader6.Text = "B3 Errors"
        Me.ValrevexHeader6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader6.valrevexDpName = "B3Count"
        Me.ValrevexHeader6.valrevexGrpIndex = 1
        '
        'ValrevexHeader5
        '
        Me.ValrevexHeader5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader5.Location = New System.Drawing.Point(8, 54)
        Me.ValrevexHeader5.Name = "ValrevexHeader5"
        Me.ValrevexHeader5.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader5.TabIndex = 7
        Me.ValrevexHeader5.Text = "Switch on RDI"
        Me.ValrevexHeader5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader5.valrevexDpName = "JvtSOY"
        Me.ValrevexHeader5.valrevexGrpIndex = 1
        '
        'ValrevexHeader4
        '
        Me.ValrevexHeader4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader4.Location = New System.Drawing.Point(8, 33)
        Me.ValrevexHeader4.Name = "ValrevexHeader4"
        Me.ValrevexHeader4.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader4.TabIndex = 5
        Me.ValrevexHeader4.Text = "Priority"
        Me.ValrevexHeader4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader4.valrevexDpName = "Priority"
        Me.ValrevexHeader4.valrevexGrpIndex = 1
        '
        'ValrevexHeader1
        '
        Me.ValrevexHeader1.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.ValrevexHeader1.Location = New System.Drawing.Point(8, 12)
        Me.ValrevexHeader1.Name = "ValrevexHeader1"
        Me.ValrevexHeader1.Size = New System.Drawing.Size(104, 21)
        Me.ValrevexHeader1.TabIndex = 3
        Me.ValrevexHeader1.Text = "Unit Status"
        Me.ValrevexHeader1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader1.valrevexDpName = "Unit Status"
        Me.ValrevexHeader1.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Slot)
        Me.GroupBox1.Controls.Add(Me.Shelf)
        Me.GroupBox1.Controls.Add(Me.Rack)
        Me.GroupBox1.Controls.Add(Me.lblSlot)
        Me.GroupBox1.Controls.Add(Me.lblShelf)
        Me.GroupBox1.Controls.Add(Me.lblRack)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(253, 272)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(239, 81)
        Me.GroupBox1.TabIndex = 64
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Unit Location"
        '
        'Slot
        '
        Me.Slot.BackColor = System.Drawing.SystemColors.Window
        Me.Slot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Slot.ForeColor = System.Drawing.Color.Black
        Me.Slot.Location = New System.Drawing.Point(122, 54)
        Me.Slot.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Slot.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Slot.Name = "Slot"
        Me.Slot.Size = New System.Drawing.Size(111, 21)
        Me.Slot.TabIndex = 70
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
        Me.Shelf.Location = New System.Drawing.Point(122, 33)
        Me.Shelf.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Shelf.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Shelf.Name = "Shelf"
        Me.Shelf.Size = New System.Drawing.Size(111, 21)
        Me.Shelf.TabIndex = 68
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
        Me.Rack.Location = New System.Drawing.Point(122, 12)
        Me.Rack.Maximum = New Decimal(New Integer() {268435455, 1042612833, 542101086, 0})
        Me.Rack.Minimum = New Decimal(New Integer() {268435455, 1042612833, 542101086, -2147483648})
        Me.Rack.Name = "Rack"
        Me.Rack.Size = New System.Drawing.Size(111, 21)
        Me.Rack.TabIndex = 66
        Me.Rack.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Rack.valrevexDpMax = 64
        Me.Rack.valrevexDpMin = 1
        Me.Rack.valrevexDpName = "Rack"
        Me.Rack.valrevexGrpIndex = 1
        '
        'lblSlot
        '
        Me.lblSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSlot.Location = New System.Drawing.Point(8, 54)
        Me.lblSlot.Name = "lblSlot"
        Me.lblSlot.Size = New System.Drawing.Size(111, 21)
        Me.lblSlot.TabIndex = 69
        Me.lblSlot.Text = "Slot Number"
        Me.lblSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSlot.valrevexDpName = "Slot"
        Me.lblSlot.valrevexGrpIndex = 1
        '
        'lblShelf
        '
        Me.lblShelf.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblShelf.Location = New System.Drawing.Point(8, 33)
        Me.lblShelf.Name = "lblShelf"
        Me.lblShelf.Size = New System.Drawing.Size(111, 21)
        Me.lblShelf.TabIndex = 67
        Me.lblShelf.Text = "Shelf Number"
        Me.lblShelf.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblShelf.valrevexDpName = "Shelf"
        Me.lblShelf.valrevexGrpIndex = 1
        '
        'lblRack
        '
        Me.lblRack.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRack.Location = New System.Drawing.Point(8, 12)
        Me.lblRack.Name = "lblRack"
        Me.lblRack.Size = New System.Drawing.Size(111, 21)
        Me.lblRack.TabIndex = 65
        Me.lblRack.Text = "Rack Number"
        Me.lblRack.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblRack.valrevexDpName = "Rack"
        Me.lblRack.valrevexGrpIndex = 1
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ValrevexCheckBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(253, 353)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(239, 39)
        Me.GroupBox2.TabIndex = 71
        Me.GroupBox2.TabStop = False
        '
        'ValrevexCheckBox3
        '
        Me.ValrevexCheckBox3.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox3.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox3.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ValrevexCheckBox3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox3.Location = New System.Drawing.Point(45, 12)
        Me.ValrevexCheckBox3.Name = "ValrevexCheckBox3"
        Me.ValrevexCheckBox3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox3.Size = New System.Drawing.Size(149, 22)
        Me.ValrevexCheckBox3.TabIndex = 72
        Me.ValrevexCheckBox3.Text = "Clear Counters"
        Me.ValrevexCheckBox3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox3.valrevexDisableBackColor = False
        Me.ValrevexCheckBox3.valrevexDisableText = False
        Me.ValrevexCheckBox3.valrevexDpName = "ClrCvCount"
        Me.ValrevexCheckBox3.valrevexGrpIndex = 1
        '
        'ds3
        '
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.grbSonet)
        Me.Controls.Add(Me.grbPrbsTest)
        Me.Controls.Add(Me.grbUnitMonitor)
        Me.Controls.Add(Me.grbAddress)
        Me.Font = New System.Drawing.Font("Tahoma", 9.0!)
        Me.Name = "ds3"
        Me.Size = New System.Drawing.Size(500, 444)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.grbAddress, 0)
        Me.Controls.SetChildIndex(Me.grbUnitMonitor, 0)
        Me.Controls.SetChildIndex(Me.grbPrbsTest, 0)
        Me.Controls.SetChildIndex(Me.grbSonet, 0)
        Me.Controls.SetChildIndex(Me.GroupBox1, 0)
        Me.Controls.SetChildIndex(Me.GroupBox2, 0)
        Me.grbAddress.ResumeLayout(False)
        Me.grbUnitMonitor.ResumeLayout(False)
        Me.grbPrbsTest.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        CType(Me.Slot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Shelf, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Rack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
