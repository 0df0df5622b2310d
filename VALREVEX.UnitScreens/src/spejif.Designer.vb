Partial Class spejif
    Inherits UnitBaseControl

    'UserControl overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents tabUnit As System.Windows.Forms.TabPage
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
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ValrevexJIFport1 As valrevexJIFport
    Friend WithEvents lblOperationMode As valrevexHeader
    Friend WithEvents OperationMode As valrevexComboBox
    Friend WithEvents grpVTinfo As System.Windows.Forms.GroupBox
    Friend WithEvents ColumnChNums As EnumColumn
    Friend WithEvents lblvt As System.Windows.Forms.Label
    Friend WithEvents VtJifPort As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtJifPortSlot As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtType As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtTest As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtRdi As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtOnline As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents VtStatus As Global.VALREVEX.valrevexGridColumn
    Friend WithEvents lblVtType As valrevexHeader
    Friend WithEvents lblVtTest As valrevexHeader
    Friend WithEvents lblVtRdi As valrevexHeader
    Friend WithEvents lblVtOnline As valrevexHeader
    Friend WithEvents lblVtStatus As valrevexHeader
    Friend WithEvents lblVtJifPortSlot As valrevexHeader
    Friend WithEvents lblVtJifPort As valrevexHeader

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.tabMain = New System.Windows.Forms.TabControl()
        Me.tabUnit = New System.Windows.Forms.TabPage()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ValrevexJIFport1 = New valrevexJIFport()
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
        Me.VtType = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPortSlot = New Global.VALREVEX.valrevexGridColumn()
        Me.VtJifPort = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtJifPort = New valrevexHeader()
        Me.ColumnChNums = New EnumColumn()
        Me.lblvt = New System.Windows.Forms.Label()
        Me.VtTest = New Global.VALREVEX.valrevexGridColumn()
        Me.VtRdi = New Global.VALREVEX.valrevexGridColumn()
        Me.VtOnline = New Global.VALREVEX.valrevexGridColumn()
        Me.VtStatus = New Global.VALREVEX.valrevexGridColumn()
        Me.lblVtType = New valrevexHeader()
        Me.lblVtTest = New valrevexHeader()
        Me.lblVtRdi = New valrevexHeader()
        Me.lblVtOnline = New valrevexHeader()
        Me.lblVtStatus = New valrevexHeader()
        Me.lblVtJifPortSlot = New valrevexHeader()
        Me.tabMain.SuspendLayout()
        Me.tabUnit.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grbSonet.SuspendLayout()
        Me.grbOptics.SuspendLayout()
        Me.TabVT.SuspendLayout()
        Me.grpVTinfo.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblUnitName
        '
        Me.lblUnitName.Size = New System.Drawing.Size(516, 24)
        Me.lblUnitName.Text = "SPE-JIF (86490-01)"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(0, 432)
        Me.lblHelp.Size = New System.Drawing.Size(516, 47)
        '
        'tabMain
        '
        Me.tabMain.Controls.Add(Me.tabUnit)
        Me.tabMain.Controls.Add(Me.TabVT)
        Me.tabMain.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabMain.ItemSize = New System.Drawing.Size(42, 19)
        Me.tabMain.Location = New System.Drawing.Point(0, 24)
        Me.tabMain.Name = "tabMain"
        Me.tabMain.SelectedIndex = 0
        Me.tabMain.ShowToolTips = True
        Me.tabMain.Size = New System.Drawing.Size(516, 406)
        Me.tabMain.TabIndex = 17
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
        Me.tabUnit.Size = New System.Drawing.Size(508, 379)
        Me.tabUnit.TabIndex = 0
        Me.tabUnit.Text = "Main"
        Me.tabUnit.ToolTipText = "General Unit Information"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ValrevexJIFport1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(6, 104)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(500, 272)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "JIFport Assignments"
        '
        'ValrevexJIFport1
        '
        Me.ValrevexJIFport1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexJIFport1.Location = New System.Drawing.Point(1, 16)
        Me.ValrevexJIFport1.Name = "ValrevexJIFport1"
        Me.ValrevexJIFport1.Size = New System.Drawing.Size(497, 256)
        Me.ValrevexJIFport1.TabIndex = 3
        Me.ValrevexJIFport1.valrevexConfigTab = Global.VALREVEX.valrevexVtPort.ConfigTabs.None
        Me.ValrevexJIFport1.valrevexDpName = "VtAssign"
        Me.ValrevexJIFport1.valrevexGrpIndex = 1
        Me.ValrevexJIFport1.valrevexUnitType = valrevexJIFport.UnitType.STSX1
        Me.ValrevexJIFport1.vciuseInitDp = True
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
        Me.grbSonet.Location = New System.Drawing.Point(256, 8)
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
        Me.PllVoltage.Text = "-"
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
        Me.UnitStatus.Text = "-"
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
        Me.UnitTemperature.Text = "-"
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
        Me.grbOptics.Location = New System.Drawing.Point(6, 8)
        Me.grbOptics.Name = "grbOptics"
        Me.grbOptics.Size = New System.Drawing.Size(240, 87)
        Me.grbOptics.TabIndex = 0
        Me.grbOptics.TabStop = False
        Me.grbOptics.Text = "SPEport Connection"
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
        Me.OperationMode.TabIndex = 46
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
        Me.OpticRcvLevel.Location = New System.Drawing.Point(130, 38)
        Me.OpticRcvLevel.Name = "OpticRcvLevel"
        Me.OpticRcvLevel.Size = New System.Drawing.Size(104, 21)
        Me.OpticRcvLevel.TabIndex = 27
        Me.OpticRcvLevel.Text = "-"
        Me.OpticRcvLevel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OpticRcvLevel.valrevexDisableBackColor = False
        Me.OpticRcvLevel.valrevexDisableText = False
        Me.OpticRcvLevel.valrevexDpName = "JmuxPort"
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
        Me.SignalStatus.Text = "-"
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
        Me.TabVT.Size = New System.Drawing.Size(508, 379)
        Me.TabVT.TabIndex = 4
        Me.TabVT.Text = "VT Status"
        Me.TabVT.ToolTipText = "VT Information for Port-X"
        Me.TabVT.Visible = False
        '
        'grpVTinfo
        '
        Me.grpVTinfo.Controls.Add(Me.VtType)
        Me.grpVTinfo.Controls.Add(Me.VtJifPortSlot)
        Me.grpVTinfo.Controls.Add(Me.VtJifPort)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPort)
        Me.grpVTinfo.Controls.Add(Me.ColumnChNums)
        Me.grpVTinfo.Controls.Add(Me.lblvt)
        Me.grpVTinfo.Controls.Add(Me.VtTest)
        Me.grpVTinfo.Controls.Add(Me.VtRdi)
        Me.grpVTinfo.Controls.Add(Me.VtOnline)
        Me.grpVTinfo.Controls.Add(Me.VtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtType)
        Me.grpVTinfo.Controls.Add(Me.lblVtTest)
        Me.grpVTinfo.Controls.Add(Me.lblVtRdi)
        Me.grpVTinfo.Controls.Add(Me.lblVtOnline)
        Me.grpVTinfo.Controls.Add(Me.lblVtStatus)
        Me.grpVTinfo.Controls.Add(Me.lblVtJifPortSlot)
        Me.grpVTinfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVTinfo.Location = New System.Drawing.Point(19, 4)
        Me.grpVTinfo.Name = "grpVTinfo"
        Me.grpVTinfo.Size = New System.Drawing.Size(454, 374)
        Me.grpVTinfo.TabIndex = 178
        Me.grpVTinfo.TabStop = False
        Me.grpVTinfo.Text = "VT Information"
        '
        'VtType
        '
        Me.VtType.BlockMode = False
        Me.VtType.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtType.ColumnHeight = 0
        Me.VtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtType.ItemHeight = 12
        Me.VtType.Location = New System.Drawing.Point(270, 31)
        Me.VtType.Name = "VtType"
        Me.VtType.NumberOfRows = 28
        Me.VtType.ParentInfo = Nothing
        Me.VtType.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtType.Size = New System.Drawing.Size(72, 337)
        Me.VtType.TabIndex = 183
        Me.VtType.valrevexAppendRowNum = True
        Me.VtType.valrevexDpName = "VtType"
        Me.VtType.valrevexGrpIndex = 1
        Me.VtType.valrevexPortIndex = 0
        Me.VtType.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPortSlot
        '
        Me.VtJifPortSlot.BlockMode = False
        Me.VtJifPortSlot.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtJifPortSlot.ColumnHeight = 0
        Me.VtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPortSlot.ItemHeight = 12
        Me.VtJifPortSlot.Location = New System.Drawing.Point(382, 31)
        Me.VtJifPortSlot.Name = "VtJifPortSlot"
        Me.VtJifPortSlot.NumberOfRows = 28
        Me.VtJifPortSlot.ParentInfo = Nothing
        Me.VtJifPortSlot.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPortSlot.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPortSlot.TabIndex = 184
        Me.VtJifPortSlot.valrevexAppendRowNum = True
        Me.VtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.VtJifPortSlot.valrevexGrpIndex = 1
        Me.VtJifPortSlot.valrevexPortIndex = 0
        Me.VtJifPortSlot.valrevexRowNumPrefix = "VT#"
        '
        'VtJifPort
        '
        Me.VtJifPort.BlockMode = False
        Me.VtJifPort.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtJifPort.ColumnHeight = 0
        Me.VtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtJifPort.ItemHeight = 12
        Me.VtJifPort.Location = New System.Drawing.Point(341, 31)
        Me.VtJifPort.Name = "VtJifPort"
        Me.VtJifPort.NumberOfRows = 28
        Me.VtJifPort.ParentInfo = Nothing
        Me.VtJifPort.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtJifPort.Size = New System.Drawing.Size(42, 337)
        Me.VtJifPort.TabIndex = 185
        Me.VtJifPort.valrevexAppendRowNum = True
        Me.VtJifPort.valrevexDpName = "VtJifPort"
        Me.VtJifPort.valrevexGrpIndex = 1
        Me.VtJifPort.valrevexPortIndex = 0
        Me.VtJifPort.valrevexRowNumPrefix = "VT#"
        '
        'lblVtJifPort
        '
        Me.lblVtJifPort.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPort.Location = New System.Drawing.Point(341, 15)
        Me.lblVtJifPort.Name = "lblVtJifPort"
        Me.lblVtJifPort.Size = New System.Drawing.Size(48, 17)
        Me.lblVtJifPort.TabIndex = 191
        Me.lblVtJifPort.Text = "JIFport"
        Me.lblVtJifPort.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPort.valrevexDpName = "VtJifPort"
        Me.lblVtJifPort.valrevexGrpIndex = 1
        '
        'ColumnChNums
        '
        Me.ColumnChNums.BackColor = System.Drawing.SystemColors.Control
        Me.ColumnChNums.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ColumnChNums.ItemHeight = 12
        Me.ColumnChNums.Location = New System.Drawing.Point(19, 31)
        Me.ColumnChNums.Name = "ColumnChNums"
        Me.ColumnChNums.NumberOfRows = 28
        Me.ColumnChNums.Prefix = ""
        Me.ColumnChNums.Size = New System.Drawing.Size(24, 337)
        Me.ColumnChNums.TabIndex = 628
        '
        'lblvt
        '
        Me.lblvt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblvt.Location = New System.Drawing.Point(18, 15)
        Me.lblvt.Name = "lblvt"
        Me.lblvt.Size = New System.Drawing.Size(27, 16)
        Me.lblvt.TabIndex = 301
        Me.lblvt.Text = "VT"
        Me.lblvt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VtTest
        '
        Me.VtTest.BlockMode = False
        Me.VtTest.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtTest.ColumnHeight = 0
        Me.VtTest.EnableCustomColors = True
        Me.VtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtTest.ItemHeight = 12
        Me.VtTest.Location = New System.Drawing.Point(221, 31)
        Me.VtTest.Name = "VtTest"
        Me.VtTest.NumberOfRows = 28
        Me.VtTest.ParentInfo = Nothing
        Me.VtTest.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtTest.Size = New System.Drawing.Size(50, 337)
        Me.VtTest.TabIndex = 182
        Me.VtTest.valrevexAppendRowNum = True
        Me.VtTest.valrevexDpName = "VtTest"
        Me.VtTest.valrevexGrpIndex = 1
        Me.VtTest.valrevexPortIndex = 0
        Me.VtTest.valrevexRowNumPrefix = "VT#"
        '
        'VtRdi
        '
        Me.VtRdi.BlockMode = False
        Me.VtRdi.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtRdi.ColumnHeight = 0
        Me.VtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtRdi.ItemHeight = 12
        Me.VtRdi.Location = New System.Drawing.Point(193, 31)
        Me.VtRdi.Name = "VtRdi"
        Me.VtRdi.NumberOfRows = 28
        Me.VtRdi.ParentInfo = Nothing
        Me.VtRdi.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtRdi.Size = New System.Drawing.Size(29, 337)
        Me.VtRdi.TabIndex = 181
        Me.VtRdi.valrevexAppendRowNum = True
        Me.VtRdi.valrevexDpName = "VtRdi"
        Me.VtRdi.valrevexGrpIndex = 1
        Me.VtRdi.valrevexPortIndex = 0
        Me.VtRdi.valrevexRowNumPrefix = "VT#"
        '
        'VtOnline
        '
        Me.VtOnline.BlockMode = False
        Me.VtOnline.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtOnline.ColumnHeight = 0
        Me.VtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtOnline.ItemHeight = 12
        Me.VtOnline.Location = New System.Drawing.Point(122, 31)
        Me.VtOnline.Name = "VtOnline"
        Me.VtOnline.NumberOfRows = 28
        Me.VtOnline.ParentInfo = Nothing
        Me.VtOnline.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtOnline.Size = New System.Drawing.Size(72, 337)
        Me.VtOnline.TabIndex = 180
        Me.VtOnline.valrevexAppendRowNum = True
        Me.VtOnline.valrevexDpName = "VtOnline"
        Me.VtOnline.valrevexGrpIndex = 1
        Me.VtOnline.valrevexPortIndex = 0
        Me.VtOnline.valrevexRowNumPrefix = "VT#"
        '
        'VtStatus
        '
        Me.VtStatus.BlockMode = False
        Me.VtStatus.CbwMode = Global.VALREVEX.CbwModes.None
        Me.VtStatus.ColumnHeight = 0
        Me.VtStatus.EnableCustomColors = True
        Me.VtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VtStatus.ItemHeight = 12
        Me.VtStatus.Location = New System.Drawing.Point(44, 31)
        Me.VtStatus.Name = "VtStatus"
        Me.VtStatus.NumberOfRows = 28
        Me.VtStatus.ParentInfo = Nothing
        Me.VtStatus.SelectedRowColor = System.Drawing.Color.LightYellow
        Me.VtStatus.Size = New System.Drawing.Size(80, 337)
        Me.VtStatus.TabIndex = 179
        Me.VtStatus.valrevexAppendRowNum = True
        Me.VtStatus.valrevexDpName = "VtStatus"
        Me.VtStatus.valrevexGrpIndex = 1
        Me.VtStatus.valrevexPortIndex = 0
        Me.VtStatus.valrevexRowNumPrefix = "VT#"
        '
        'lblVtType
        '
        Me.lblVtType.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtType.Location = New System.Drawing.Point(270, 15)
        Me.lblVtType.Name = "lblVtType"
        Me.lblVtType.Size = New System.Drawing.Size(72, 17)
        Me.lblVtType.TabIndex = 190
        Me.lblVtType.Text = "Unit"
        Me.lblVtType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtType.valrevexDpName = "VtType"
        Me.lblVtType.valrevexGrpIndex = 1
        '
        'lblVtTest
        '
        Me.lblVtTest.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtTest.Location = New System.Drawing.Point(221, 15)
        Me.lblVtTest.Name = "lblVtTest"
        Me.lblVtTest.Size = New System.Drawing.Size(50, 17)
        Me.lblVtTest.TabIndex = 189
        Me.lblVtTest.Text = "Test"
        Me.lblVtTest.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtTest.valrevexDpName = "VtTest"
        Me.lblVtTest.valrevexGrpIndex = 1
        '
        'lblVtRdi
        '
        Me.lblVtRdi.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtRdi.Location = New System.Drawing.Point(193, 15)
        Me.lblVtRdi.Name = "lblVtRdi"
        Me.lblVtRdi.Size = New System.Drawing.Size(29, 17)
        Me.lblVtRdi.TabIndex = 188
        Me.lblVtRdi.Text = "RDI"
        Me.lblVtRdi.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtRdi.valrevexDpName = "VtRdi"
        Me.lblVtRdi.valrevexGrpIndex = 1
        '
        'lblVtOnline
        '
        Me.lblVtOnline.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtOnline.Location = New System.Drawing.Point(124, 15)
        Me.lblVtOnline.Name = "lblVtOnline"
        Me.lblVtOnline.Size = New System.Drawing.Size(72, 17)
        Me.lblVtOnline.TabIndex = 187
        Me.lblVtOnline.Text = "On-Line"
        Me.lblVtOnline.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtOnline.valrevexDpName = "VtOnline"
        Me.lblVtOnline.valrevexGrpIndex = 1
        '
        'lblVtStatus
        '
        Me.lblVtStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtStatus.Location = New System.Drawing.Point(42, 15)
        Me.lblVtStatus.Name = "lblVtStatus"
        Me.lblVtStatus.Size = New System.Drawing.Size(80, 17)
        Me.lblVtStatus.TabIndex = 186
        Me.lblVtStatus.Text = "Status"
        Me.lblVtStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtStatus.valrevexDpName = "VtStatus"
        Me.lblVtStatus.valrevexGrpIndex = 1
        '
        'lblVtJifPortSlot
        '
        Me.lblVtJifPortSlot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVtJifPortSlot.Location = New System.Drawing.Point(382, 15)
        Me.lblVtJifPortSlot.Name = "lblVtJifPortSlot"
        Me.lblVtJifPortSlot.Size = New System.Drawing.Size(42, 17)
        Me.lblVtJifPortSlot.TabIndex = 192
        Me.lblVtJifPortSlot.Text = "Slot"
        Me.lblVtJifPortSlot.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblVtJifPortSlot.valrevexDpName = "VtJifPortSlot"
        Me.lblVtJifPortSlot.valrevexGrpIndex = 1
        '
        'spejif
        '
        Me.Controls.Add(Me.tabMain)
        Me.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "spejif"
        Me.Size = New System.Drawing.Size(516, 480)
        Me.Controls.SetChildIndex(Me.lblHelp, 0)
        Me.Controls.SetChildIndex(Me.tabMain, 0)
        Me.Controls.SetChildIndex(Me.lblUnitName, 0)
        Me.tabMain.ResumeLayout(False)
        Me.tabUnit.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.grbSonet.ResumeLayout(False)
        Me.grbOptics.ResumeLayout(False)
        Me.TabVT.ResumeLayout(False)
        Me.grpVTinfo.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
