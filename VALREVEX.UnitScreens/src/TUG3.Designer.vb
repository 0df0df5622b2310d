<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class TUG3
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ValrevexComboBox5 = New valrevexComboBox()
        Me.ValrevexComboBox4 = New valrevexComboBox()
        Me.ValrevexComboBox3 = New valrevexComboBox()
        Me.ValrevexTIFport1 = New valrevexTIFport()
        Me.grbSonet = New System.Windows.Forms.GroupBox()
        Me.lblPllVoltage = New valrevexHeader()
        Me.PllVoltage = New valrevexLabel()
        Me.UnitStatus = New valrevexLabel()
        Me.UnitTemperature = New valrevexLabel()
        Me.lblUnitTemperature = New valrevexHeader()
        Me.lblUnitStatus = New valrevexHeader()
        Me.grbOptics = New System.Windows.Forms.GroupBox()
        Me.OperationMode = New valrevexComboBox()
        Me.lblOperationMode = New valrevexHeader()
        Me.lblOpticRcvLevel = New valrevexHeader()
        Me.OpticRcvLevel = New valrevexLabel()
        Me.lblSignalStatus = New valrevexHeader()
        Me.SignalStatus = New valrevexLabel()
        Me.TabVT = New System.Windows.Forms.TabPage()
        Me.grpVTinfo = New System.Windows.Forms.GroupBox()
        Me.TuTifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.TuType = New Global.VALREVEX.valrevexGridColumn()
        Me.TuTest = New Global.VALREVEX.valrevexGridColumn()
        Me.TuRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.TuOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.TuStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblTuTifPort = New valrevexHeader()
        Me.lblTu = New System.Windows.Forms.Label()
        Me.ColumnTus = New EnumColumn()
        Me.lblTuType = New valrevexHeader()
        Me.lblTuTest = New valrevexHeader()
        Me.lblTuRdi = New valrevexHeader()
        Me.lblTuOnline = New valrevexHeader()
        Me.lblTuStatus = New valrevexHeader()
        Me.lblTuTifPortSlot = New valrevexHeader()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabUnit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.tabMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Name = "lblUnitName"
        Me.lblUnitName.Size = New System.Drawing.Size(500, 24)
        Me.lblUnitName.Text = "TUG-3 (86490)"
        '
        'lblHelp
        '
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(501, 47)
        '
        'tabUnit
        '
        Me.tabUnit.BackColor = System.Drawing.SystemColors.Control
        Me.tabUnit.Controls.Add(Me.GroupBox1)
        Me.tabUnit.Controls.Add(Me.grbSonet)
        Me.tabUnit.Controls.Add(Me.grbOptics)
        Me.tabUnit.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabUnit.Location = New System.Drawing.Point(4, 23)
        Me.tabUnit.Name = "tabUnit"
        Me.tabUnit.Size = New System.Drawing.Size(493, 369)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ValrevexComboBox5)
        Me.GroupBox1.Controls.Add(Me.ValrevexComboBox4)
        Me.GroupBox1.Controls.Add(Me.ValrevexComboBox3)
        Me.GroupBox1.Controls.Add(Me.ValrevexTIFport1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 91)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(482, 274)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TIFport Assignments"
        '
        'ValrevexComboBox5
        '
        Me.ValrevexComboBox5.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox5.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox5.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox5.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox5.ItemHeight = 13
        Me.ValrevexComboBox5.Location = New System.Drawing.Point(140, 174)
        Me.ValrevexComboBox5.Name = "ValrevexComboBox5"
        Me.ValrevexComboBox5.Size = New System.Drawing.Size(59, 21)
        Me.ValrevexComboBox5.TabIndex = 46
        Me.ValrevexComboBox5.valrevexDisableText = False
        Me.ValrevexComboBox5.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox5.valrevexDpArrayIndex = 2
        Me.ValrevexComboBox5.valrevexDpMax = 0
        Me.ValrevexComboBox5.valrevexDpMin = 0
        Me.ValrevexComboBox5.valrevexDpName = "TifRate"
        Me.ValrevexComboBox5.valrevexGrpIndex = 1
        '
        'ValrevexComboBox4
        '
        Me.ValrevexComboBox4.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox4.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox4.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox4.ItemHeight = 13
        Me.ValrevexComboBox4.Location = New System.Drawing.Point(140, 149)
        Me.ValrevexComboBox4.Name = "ValrevexComboBox4"
        Me.ValrevexComboBox4.Size = New System.Drawing.Size(59, 21)
        Me.ValrevexComboBox4.TabIndex = 45
        Me.ValrevexComboBox4.valrevexDisableText = False
        Me.ValrevexComboBox4.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox4.valrevexDpArrayIndex = 1
        Me.ValrevexComboBox4.valrevexDpMax = 0
        Me.ValrevexComboBox4.valrevexDpMin = 0
        Me.ValrevexComboBox4.valrevexDpName = "TifRate"
        Me.ValrevexComboBox4.valrevexGrpIndex = 1
        '
        'ValrevexComboBox3
        '
        Me.ValrevexComboBox3.BackColor = System.Drawing.SystemColors.Window
        Me.ValrevexComboBox3.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.ValrevexComboBox3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ValrevexComboBox3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexComboBox3.ForeColor = System.Drawing.Color.Black
        Me.ValrevexComboBox3.FormatToType = valrevexComboBox.FormatType.None
        Me.ValrevexComboBox3.ItemHeight = 13
        Me.ValrevexComboBox3.Location = New System.Drawing.Point(140, 124)
        Me.ValrevexComboBox3.Name = "ValrevexComboBox3"
        Me.ValrevexComboBox3.Size = New System.Drawing.Size(59, 21)
        Me.ValrevexComboBox3.TabIndex = 44
        Me.ValrevexComboBox3.valrevexDisableText = False
        Me.ValrevexComboBox3.valrevexDpAdditionalValue = Nothing
        Me.ValrevexComboBox3.valrevexDpMax = 0
        Me.ValrevexComboBox3.valrevexDpMin = 0
        Me.ValrevexComboBox3.valrevexDpName = "TifRate"
        Me.ValrevexComboBox3.valrevexGrpIndex = 1
        '
        'ValrevexTIFport1
        '
        Me.ValrevexTIFport1.Location = New System.Drawing.Point(62, 14)
        Me.ValrevexTIFport1.Name = "ValrevexTIFport1"
        Me.ValrevexTIFport1.Size = New System.Drawing.Size(359, 255)
        Me.ValrevexTIFport1.TabIndex = 0
        Me.ValrevexTIFport1.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.NotVisible
        Me.ValrevexTIFport1.valrevexDpName = "TuAssign"
        Me.ValrevexTIFport1.valrevexGrpIndex = 1
        Me.ValrevexTIFport1.valrevexShowNmsTu = False
        Me.ValrevexTIFport1.valrevexTifHeader = "Unassigned TU-1s"
        Me.ValrevexTIFport1.valrevexTifPortMode = 7
        Me.ValrevexTIFport1.valrevexUnitType = valrevexTIFport.UnitType.STSX1
        Me.ValrevexTIFport1.vciuseInitDp = True
        '
        'grbSonet
        '
        Me.grbSonet.Controls.Add(Me.lblPllVoltage)
        Me.grbSonet.Controls.Add(Me.PllVoltage)
        Me.grbSonet.Controls.Add(Me.UnitStatus)
        Me.grbSonet.Controls.Add(Me.UnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitTemperature)
        Me.grbSonet.Controls.Add(Me.lblUnitStatus)
        Me.grbSonet.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSonet.Location = New System.Drawing.Point(249, 4)
        Me.grbSonet.Name = "grbSonet"
        Me.grbSonet.Size = New System.Drawing.Size(239, 87)
        Me.grbSonet.TabIndex = 1
        Me.grbSonet.TabStop = False
        Me.grbSonet.Text = "Unit Monitor"
        '
        'lblPllVoltage
        '
        Me.lblPllVoltage.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPllVoltage.Location = New System.Drawing.Point(8, 38)
        Me.lblPllVoltage.Name = "lblPllVoltage"
        Me.lblPllVoltage.Size = New System.Drawing.Size(118, 21)
        Me.lblPllVoltage.TabIndex = 47
        Me.lblPllVoltage.Text = "XMT PLL Voltage"
        Me.lblPllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPllVoltage.valrevexDpName = "XmtPll"
        Me.lblPllVoltage.valrevexGrpIndex = 1
        '
        'PllVoltage
        '
        Me.PllVoltage.BackColor = System.Drawing.SystemColors.Control
        Me.PllVoltage.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PllVoltage.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PllVoltage.ForeColor = System.Drawing.Color.Black
        Me.PllVoltage.FormatToType = valrevexLabel.FormatType.None
        Me.PllVoltage.Location = New System.Drawing.Point(130, 38)
        Me.PllVoltage.Name = "PllVoltage"
        Me.PllVoltage.Size = New System.Drawing.Size(104, 21)
        Me.PllVoltage.TabIndex = 46
        Me.PllVoltage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PllVoltage.valrevexDisableBackColor = False
        Me.PllVoltage.valrevexDisableText = False
        Me.PllVoltage.valrevexDpName = "XmtPll"
        Me.PllVoltage.valrevexGrpIndex = 1
        '
        'UnitStatus
        '
        Me.UnitStatus.BackColor = System.Drawing.SystemColors.Control
        Me.UnitStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitStatus.ForeColor = System.Drawing.Color.Black
        Me.UnitStatus.FormatToType = valrevexLabel.FormatType.None
        Me.UnitStatus.Location = New System.Drawing.Point(130, 16)
        Me.UnitStatus.Name = "UnitStatus"
        Me.UnitStatus.Size = New System.Drawing.Size(104, 21)
        Me.UnitStatus.TabIndex = 32
        Me.UnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitStatus.valrevexDisableBackColor = False
        Me.UnitStatus.valrevexDisableText = False
        Me.UnitStatus.valrevexDpName = "Unit Status"
        Me.UnitStatus.valrevexGrpIndex = 1
        '
        'UnitTemperature
        '
        Me.UnitTemperature.BackColor = System.Drawing.SystemColors.Control
        Me.UnitTemperature.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.UnitTemperature.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.UnitTemperature.ForeColor = System.Drawing.Color.Black
        Me.UnitTemperature.FormatToType = valrevexLabel.FormatType.None
        Me.UnitTemperature.Location = New System.Drawing.Point(130, 60)
        Me.UnitTemperature.Name = "UnitTemperature"
        Me.UnitTemperature.Size = New System.Drawing.Size(104, 21)
        Me.UnitTemperature.TabIndex = 31
        Me.UnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.UnitTemperature.valrevexDisableBackColor = False
        Me.UnitTemperature.valrevexDisableText = False
        Me.UnitTemperature.valrevexDpName = "UnitTemperature"
        Me.UnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitTemperature
        '
        Me.lblUnitTemperature.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitTemperature.Location = New System.Drawing.Point(8, 60)
        Me.lblUnitTemperature.Name = "lblUnitTemperature"
        Me.lblUnitTemperature.Size = New System.Drawing.Size(118, 21)
        Me.lblUnitTemperature.TabIndex = 30
        Me.lblUnitTemperature.Text = "Temperature"
        Me.lblUnitTemperature.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitTemperature.valrevexDpName = "UnitTemperature"
        Me.lblUnitTemperature.valrevexGrpIndex = 1
        '
        'lblUnitStatus
        '
        Me.lblUnitStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnitStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblUnitStatus.Name = "lblUnitStatus"
        Me.lblUnitStatus.Size = New System.Drawing.Size(118, 21)
        Me.lblUnitStatus.TabIndex = 29
        Me.lblUnitStatus.Text = "Unit Status "
        Me.lblUnitStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblUnitStatus.valrevexDpName = "Unit Status"
        Me.lblUnitStatus.valrevexGrpIndex = 1
        '
        'grbOptics
        '
        Me.grbOptics.Controls.Add(Me.OperationMode)
        Me.grbOptics.Controls.Add(Me.lblOperationMode)
        Me.grbOptics.Controls.Add(Me.lblOpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.OpticRcvLevel)
        Me.grbOptics.Controls.Add(Me.lblSignalStatus)
        Me.grbOptics.Controls.Add(Me.SignalStatus)
        Me.grbOptics.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbOptics.Location = New System.Drawing.Point(6, 4)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(240, 87)
        Me.grbOptics.TabIndex = 0
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = "TUG-3 Port Connection"
        '
        'OperationMode
        '
        Me.OperationMode.BackColor = System.Drawing.SystemColors.Window
        Me.OperationMode.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OperationMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OperationMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OperationMode.ForeColor = System.Drawing.Color.Black
        Me.OperationMode.FormatToType = valrevexComboBox.FormatType.None
        Me.OperationMode.ItemHeight = 13
        Me.OperationMode.Location = New System.Drawing.Point(130, 60)
        Me.OperationMode.Name = "OperationMode"
        Me.OperationMode.Size = New System.Drawing.Size(104, 21)
        Me.OperationMode.TabIndex = 45
        Me.OperationMode.valrevexDisableText = False
        Me.OperationMode.valrevexDpAdditionalValue = Nothing
        Me.OperationMode.valrevexDpMax = 0
        Me.OperationMode.valrevexDpMin = 0
        Me.OperationMode.valrevexDpName = "OperationMode"
        Me.OperationMode.valrevexGrpIndex = 1
        '
        'lblOperationMode
        '
        Me.lblOperationMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOperationMode.Location = New System.Drawing.Point(8, 60)
        Me.lblOperationMode.Name = "lblOperationMode"
        Me.lblOperationMode.Size = New System.Drawing.Size(117, 21)
        Me.lblOperationMode.TabIndex = 29
        Me.lblOperationMode.Text = "Operation Mode"
        Me.lblOperationMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOperationMode.valrevexDpName = "OperationMode"
        Me.lblOperationMode.valrevexGrpIndex = 1
        '
        'lblOpticRcvLevel
        '
        Me.lblOpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpticRcvLevel.Location = New System.Drawing.Point(8, 38)
        Me.lblOpticRcvLevel.Name = "lblOpticRcvLevel"
        Me.lblOpticRcvLevel.Size = New System.Drawing.Size(117, 21)
        Me.lblOpticRcvLevel.TabIndex = 28
        Me.lblOpticRcvLevel.Text = "Source Port"
        Me.lblOpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpticRcvLevel.valrevexDpName = "AggPort"
        Me.lblOpticRcvLevel.valrevexGrpIndex = 1
        '
        'OpticRcvLevel
        '
        Me.OpticRcvLevel.BackColor = System.Drawing.SystemColors.Control
        Me.OpticRcvLevel.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OpticRcvLevel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpticRcvLevel.ForeColor = System.Drawing.Color.Black
        Me.OpticRcvLevel.FormatToType = valrevexLabel.FormatType.None
        Me.OpticRcvLevel.Location = New System.Drawing.Point(130, 38)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(104, 21)
        Me.OpticRcvLevel.TabIndex = 27
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = False
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "AggPort"
        Me.OpticRcvLevel.valrevexGrpIndex = 1
        '
        'lblSignalStatus
        '
        Me.lblSignalStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSignalStatus.Location = New System.Drawing.Point(8, 16)
        Me.lblSignalStatus.Name = "lblSignalStatus"
        Me.lblSignalStatus.Size = New System.Drawing.Size(117, 21)
        Me.lblSignalStatus.TabIndex = 14
        Me.lblSignalStatus.Text = "Signal Status"
        Me.lblSignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSignalStatus.valrevexDpName = "SignalStatus"
        Me.lblSignalStatus.valrevexGrpIndex = 1
        '
        'SignalStatus
        '
        Me.SignalStatus.BackColor = System.Drawing.SystemColors.Control
        Me.SignalStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.SignalStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignalStatus.ForeColor = System.Drawing.Color.Black
        Me.SignalStatus.FormatToType = valrevexLabel.FormatType.None
        Me.SignalStatus.Location = New System.Drawing.Point(130, 16)
        Me.SignalStatus.Name = "SignalStatus"
        Me.SignalStatus.Size = New System.Drawing.Size(104, 21)
        Me.SignalStatus.TabIndex = 13
        Me.SignalStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.SignalStatus.valrevexDisableBackColor = False
        Me.SignalStatus.valrevexDisableText = False
        Me.SignalStatus.valrevexDpName = "SignalStatus"
        Me.SignalStatus.valrevexGrpIndex = 1
        '
        'TabVT
        '
        Me.TabVT.Controls.Add(Me.grpVTinfo)
        Me.TabVT.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabVT.Location = New System.Drawing.Point(4, 23)
        Me.TabVT.Name = "TabVT"
        Me.TabVT.Size = New System.Drawing.Size(493, 369)
        Me.TabVT.TabIndex = 4
        Me.TabVT.Text = "TU-1 Status"
        Me.TabVT.ToolTipText = "TU-1 Information for Port-X"
        Me.TabVT.Visible = False
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.TuTifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.TuTifPort)
        Me.grpVTinfo.Controls.Add(Me.TuType)
        Me.grpVTinfo.Controls.Add(Me.TuTest)
        Me.grpVTinfo.Controls.Add(Me.TuRdi)
        Me.grpVTinfo.Controls.Add(Me.TuOnline)
        Me.grpVTinfo.Controls.Add(Me.TuStatus)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPort)
        Me.grpVTinfo.Controls.Add(Me.lblTu)
        Me.grpVTinfo.Controls.Add(Me.ColumnTus)
        Me.grpVTinfo.Controls.Add(Me.lblTuType)
        Me.grpVTinfo.Controls.Add(Me.lblTuTest)
        Me.grpVTinfo.Controls.Add(Me.lblTuRdi)
        Me.grpVTinfo.Controls.Add(Me.lblTuOnline)
        Me.grpVTinfo.Controls.Add(Me.lblTuStatus)
        Me.grpVTinfo.Controls.Add(Me.lblTuTifPortSlot)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(27, 16)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(439, 317)
        Me.grpVTinfo.TabIndex = 3
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "TU Information"
        '
        'TuTifPortSlot
        '
        Me.TuTifPortSlot.BlockMode = False
        Me.TuTifPortSlot.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPortSlot.ItemHeight = 12
        Me.TuTifPortSlot.Location = New System.Drawing.Point(377, 44)
        Me.TuTifPortSlot.Name = "TuTifPortSlot"
        Me.TuTifPortSlot.NumberOfRows = 21
        Me.TuTifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPortSlot.Size = New System.Drawing.Size(42, 253)
        Me.TuTifPortSlot.TabIndex = 634
        Me.TuTifPortSlot.valrevexAppendRowNum = True
        Me.TuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.TuTifPortSlot.valrevexGrpIndex = 1
        Me.TuTifPortSlot.valrevexPortIndex = 0
        Me.TuTifPortSlot.valrevexRowNumPrefix = "TU#"
        '
        'TuTifPort
        '
        Me.TuTifPort.BlockMode = False
        Me.TuTifPort.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTifPort.ItemHeight = 12
        Me.TuTifPort.Location = New System.Drawing.Point(336, 44)
        Me.TuTifPort.Name = "TuTifPort"
        Me.TuTifPort.NumberOfRows = 21
        Me.TuTifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTifPort.Size = New System.Drawing.Size(42, 253)
        Me.TuTifPort.TabIndex = 635
        Me.TuTifPort.valrevexAppendRowNum = True
        Me.TuTifPort.valrevexDpName = "TuTifPort"
        Me.TuTifPort.valrevexGrpIndex = 1
        Me.TuTifPort.valrevexPortIndex = 0
        Me.TuTifPort.valrevexRowNumPrefix = "TU#"
        '
        'TuType
        '
        Me.TuType.BlockMode = False
        Me.TuType.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuType.ItemHeight = 12
        Me.TuType.Location = New System.Drawing.Point(265, 44)
        Me.TuType.Name = "TuType"
        Me.TuType.NumberOfRows = 21
        Me.TuType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuType.Size = New System.Drawing.Size(72, 253)
        Me.TuType.TabIndex = 633
        Me.TuType.valrevexAppendRowNum = True
        Me.TuType.valrevexDpName = "TuType"
        Me.TuType.valrevexGrpIndex = 1
        Me.TuType.valrevexPortIndex = 0
        Me.TuType.valrevexRowNumPrefix = "TU#"
        '
        'TuTest
        '
        Me.TuTest.BlockMode = False
        Me.TuTest.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuTest.EnableCustomColors = True
        Me.TuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuTest.ItemHeight = 12
        Me.TuTest.Location = New System.Drawing.Point(216, 44)
        Me.TuTest.Name = "TuTest"
        Me.TuTest.NumberOfRows = 21
        Me.TuTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuTest.Size = New System.Drawing.Size(50, 253)
        Me.TuTest.TabIndex = 632
        Me.TuTest.valrevexAppendRowNum = True
        Me.TuTest.valrevexDpName = "TuTest"
        Me.TuTest.valrevexGrpIndex = 1
        Me.TuTest.valrevexPortIndex = 0
        Me.TuTest.valrevexRowNumPrefix = "TU#"
        '
        'TuRdi
        '
        Me.TuRdi.BlockMode = False
        Me.TuRdi.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuRdi.ItemHeight = 12
        Me.TuRdi.Location = New System.Drawing.Point(188, 44)
        Me.TuRdi.Name = "TuRdi"
        Me.TuRdi.NumberOfRows = 21
        Me.TuRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuRdi.Size = New System.Drawing.Size(29, 253)
        Me.TuRdi.TabIndex = 631
        Me.TuRdi.valrevexAppendRowNum = True
        Me.TuRdi.valrevexDpName = "TuRdi"
        Me.TuRdi.valrevexGrpIndex = 1
        Me.TuRdi.valrevexPortIndex = 0
        Me.TuRdi.valrevexRowNumPrefix = "TU#"
        '
        'TuOnline
        '
        Me.TuOnline.BlockMode = False
        Me.TuOnline.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuOnline.ItemHeight = 12
        Me.TuOnline.Location = New System.Drawing.Point(117, 44)
        Me.TuOnline.Name = "TuOnline"
        Me.TuOnline.NumberOfRows = 21
        Me.TuOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuOnline.Size = New System.Drawing.Size(72, 253)
        Me.TuOnline.TabIndex = 630
        Me.TuOnline.valrevexAppendRowNum = True
        Me.TuOnline.valrevexDpName = "TuOnline"
        Me.TuOnline.valrevexGrpIndex = 1
        Me.TuOnline.valrevexPortIndex = 0
        Me.TuOnline.valrevexRowNumPrefix = "TU#"
        '
        'TuStatus
        '
        Me.TuStatus.BlockMode = False
        Me.TuStatus.CbwMode = Global.VALREVEX.CbwModes.Normal
        Me.TuStatus.EnableCustomColors = True
        Me.TuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TuStatus.ItemHeight = 12
        Me.TuStatus.Location = New System.Drawing.Point(39, 44)
        Me.TuStatus.Name = "TuStatus"
        Me.TuStatus.NumberOfRows = 21
        Me.TuStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.TuStatus.Size = New System.Drawing.Size(80, 253)
        Me.TuStatus.TabIndex = 629
        Me.TuStatus.valrevexAppendRowNum = True
        Me.TuStatus.valrevexDpName = "TuStatus"
        Me.TuStatus.valrevexGrpIndex = 1
        Me.TuStatus.valrevexPortIndex = 0
        Me.TuStatus.valrevexRowNumPrefix = "TU#"
        '
        'lblTuTifPort
        '
        Me.lblTuTifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPort.Location = New System.Drawing.Point(336, 28)
        Me.lblTuTifPort.Name = "lblTuTifPort"
        Me.lblTuTifPort.Size = New System.Drawing.Size(48, 17)
        Me.lblTuTifPort.TabIndex = 641
        Me.lblTuTifPort.Text = "TIFport"
        Me.lblTuTifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPort.valrevexDpName = "TuTifPort"
        Me.lblTuTifPort.valrevexGrpIndex = 1
        '
        'lblTu
        '
        Me.lblTu.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTu.Location = New System.Drawing.Point(12, 28)
        Me.lblTu.Name = "lblTu"
        Me.lblTu.Size = New System.Drawing.Size(33, 16)
        Me.lblTu.TabIndex = 643
        Me.lblTu.Text = "TU-1"
        Me.lblTu.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ColumnTus
        '
        Me.ColumnTus.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnTus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnTus.ItemHeight = 12
        Me.ColumnTus.Location = New System.Drawing.Point(14, 44)
        Me.ColumnTus.Name = "ColumnTus"
        Me.ColumnTus.NumberOfRows = 21
        Me.ColumnTus.Size = New System.Drawing.Size(24, 253)
        Me.ColumnTus.TabIndex = 644
        '
        'lblTuType
        '
        Me.lblTuType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuType.Location = New System.Drawing.Point(265, 28)
        Me.lblTuType.Name = "lblTuType"
        Me.lblTuType.Size = New System.Drawing.Size(72, 17)
        Me.lblTuType.TabIndex = 640
        Me.lblTuType.Text = "Unit"
        Me.lblTuType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuType.valrevexDpName = "TuType"
        Me.lblTuType.valrevexGrpIndex = 1
        '
        'lblTuTest
        '
        Me.lblTuTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTest.Location = New System.Drawing.Point(216, 28)
        Me.lblTuTest.Name = "lblTuTest"
        Me.lblTuTest.Size = New System.Drawing.Size(50, 17)
        Me.lblTuTest.TabIndex = 639
        Me.lblTuTest.Text = "Test"
        Me.lblTuTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTest.valrevexDpName = "TuTest"
        Me.lblTuTest.valrevexGrpIndex = 1
        '
        'lblTuRdi
        '
        Me.lblTuRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuRdi.Location = New System.Drawing.Point(188, 28)
        Me.lblTuRdi.Name = "lblTuRdi"
        Me.lblTuRdi.Size = New System.Drawing.Size(29, 17)
        Me.lblTuRdi.TabIndex = 638
        Me.lblTuRdi.Text = "RDI"
        Me.lblTuRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuRdi.valrevexDpName = "TuRdi"
        Me.lblTuRdi.valrevexGrpIndex = 1
        '
        'lblTuOnline
        '
        Me.lblTuOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuOnline.Location = New System.Drawing.Point(119, 28)
        Me.lblTuOnline.Name = "lblTuOnline"
        Me.lblTuOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblTuOnline.TabIndex = 637
        Me.lblTuOnline.Text = "On-Line"
        Me.lblTuOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuOnline.valrevexDpName = "TuOnline"
        Me.lblTuOnline.valrevexGrpIndex = 1
        '
        'lblTuStatus
        '
        Me.lblTuStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuStatus.Location = New System.Drawing.Point(37, 28)
        Me.lblTuStatus.Name = "lblTuStatus"
        Me.lblTuStatus.Size = New System.Drawing.Size(80, 17)
        Me.lblTuStatus.TabIndex = 636
        Me.lblTuStatus.Text = "Status"
        Me.lblTuStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuStatus.valrevexDpName = "TuStatus"
        Me.lblTuStatus.valrevexGrpIndex = 1
        '
        'lblTuTifPortSlot
        '
        Me.lblTuTifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTuTifPortSlot.Location = New System.Drawing.Point(377, 28)
        Me.lblTuTifPortSlot.Name = "lblTuTifPortSlot"
        Me.lblTuTifPortSlot.Size = New System.Drawing.Size(42, 17)
        Me.lblTuTifPortSlot.TabIndex = 642
        Me.lblTuTifPortSlot.Text = "Slot"
        Me.lblTuTifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblTuTifPortSlot.valrevexDpName = "TuTifPortSlot"
        Me.lblTuTifPortSlot.valrevexGrpIndex = 1
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabUnit)
        Me.tabMain.Controls.Add(Me.TabVT)
        Me.tabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.ItemSize = New System.Drawing.Size(42, 19)
        Me.tabMain.Location = New System.Drawing.Point(0, 25)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.ShowToolTips = True
        Me.tabMain.Size = New System.Drawing.Size(501, 396)
        Me.tabMain.TabIndex = 20
        '
        'TUG3
        '
        Me.Controls.Add(Me.tabMain)
        Me.Name = "TUG3"
        Me.Size = New System.Drawing.Size(501, 470)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.tabMain, 0)
        Me.tabUnit.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.tabMain.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents grbSonet As System.Windows.Forms.GroupBox
    Friend WithEvents lblPllVoltage As valrevexHeader
    Friend WithEvents PllVoltage As valrevexLabel
    Friend WithEvents UnitStatus As valrevexLabel
    Friend WithEvents UnitTemperature As valrevexLabel
    Friend WithEvents lblUnitTemperature As valrevexHeader
    Friend WithEvents lblUnitStatus As valrevexHeader
    Friend WithEvents grbOptics As System.Windows.Forms.GroupBox
    Friend WithEvents lblOpticRcvLevel As valrevexHeader
    Friend WithEvents OpticRcvLevel As valrevexLabel
    Friend WithEvents lblSignalStatus As valrevexHeader
    Friend WithEvents SignalStatus As valrevexLabel
    Friend WithEvents TabVT As System.Windows.Forms.TabPage
    Friend WithEvents tabMain As System.Windows.Forms.TabControl
    Friend WithEvents ValrevexTIFport1 As valrevexTIFport
    Friend WithEvents ValrevexComboBox5 As valrevexComboBox
    Friend WithEvents ValrevexComboBox4 As valrevexComboBox
    Friend WithEvents ValrevexComboBox3 As valrevexComboBox
    Friend WithEvents lblOperationMode As valrevexHeader
    Friend WithEvents OperationMode As valrevexComboBox
    Friend WithEvents grpVTinfo As System.Windows.Forms.GroupBox
    Friend WithEvents TuTifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuTifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents TuStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblTuTifPort As valrevexHeader
    Friend WithEvents lblTu As System.Windows.Forms.Label
    Friend WithEvents ColumnTus As EnumColumn
    Friend WithEvents lblTuType As valrevexHeader
    Friend WithEvents lblTuTest As valrevexHeader
    Friend WithEvents lblTuRdi As valrevexHeader
    Friend WithEvents lblTuOnline As valrevexHeader
    Friend WithEvents lblTuStatus As valrevexHeader
    Friend WithEvents lblTuTifPortSlot As valrevexHeader
End Class
