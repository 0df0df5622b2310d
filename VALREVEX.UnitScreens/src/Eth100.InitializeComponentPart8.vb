Option Strict Off
Option Explicit On

Imports ValrevexControls.valrevexControls

Partial Public Class Eth100
	Inherits UnitBaseControl
	
	
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponentPart8()
		'
		'MirrorTo7
		'
		Me.MirrorTo7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo7.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo7.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo7.ItemHeight = 13
		Me.MirrorTo7.Location = New System.Drawing.Point(406, 185)
		Me.MirrorTo7.MaxDropDownItems = 15
		Me.MirrorTo7.Name = "MirrorTo7"
		Me.MirrorTo7.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo7.TabIndex = 82
		Me.MirrorTo7.Text = "-"
		Me.MirrorTo7.valrevexDisableText = True
		Me.MirrorTo7.valrevexDpAdditionalValue = "-"
		Me.MirrorTo7.valrevexDpArrayIndex = 7
		Me.MirrorTo7.valrevexDpMax = 15
		Me.MirrorTo7.valrevexDpMin = 1
		Me.MirrorTo7.valrevexDpName = "MirrorPort"
		Me.MirrorTo7.valrevexGrpIndex = 5
		'
		'MirrorTo6
		'
		Me.MirrorTo6.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo6.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo6.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo6.ItemHeight = 13
		Me.MirrorTo6.Location = New System.Drawing.Point(406, 164)
		Me.MirrorTo6.MaxDropDownItems = 15
		Me.MirrorTo6.Name = "MirrorTo6"
		Me.MirrorTo6.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo6.TabIndex = 70
		Me.MirrorTo6.Text = "-"
		Me.MirrorTo6.valrevexDisableText = True
		Me.MirrorTo6.valrevexDpAdditionalValue = "-"
		Me.MirrorTo6.valrevexDpArrayIndex = 6
		Me.MirrorTo6.valrevexDpMax = 15
		Me.MirrorTo6.valrevexDpMin = 1
		Me.MirrorTo6.valrevexDpName = "MirrorPort"
		Me.MirrorTo6.valrevexGrpIndex = 5
		'
		'MirrorTo5
		'
		Me.MirrorTo5.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo5.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo5.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo5.ItemHeight = 13
		Me.MirrorTo5.Location = New System.Drawing.Point(406, 143)
		Me.MirrorTo5.MaxDropDownItems = 15
		Me.MirrorTo5.Name = "MirrorTo5"
		Me.MirrorTo5.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo5.TabIndex = 58
		Me.MirrorTo5.Text = "-"
		Me.MirrorTo5.valrevexDisableText = True
		Me.MirrorTo5.valrevexDpAdditionalValue = "-"
		Me.MirrorTo5.valrevexDpArrayIndex = 5
		Me.MirrorTo5.valrevexDpMax = 15
		Me.MirrorTo5.valrevexDpMin = 1
		Me.MirrorTo5.valrevexDpName = "MirrorPort"
		Me.MirrorTo5.valrevexGrpIndex = 5
		'
		'MirrorTo4
		'
		Me.MirrorTo4.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo4.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo4.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo4.ItemHeight = 13
		Me.MirrorTo4.Location = New System.Drawing.Point(406, 122)
		Me.MirrorTo4.MaxDropDownItems = 15
		Me.MirrorTo4.Name = "MirrorTo4"
		Me.MirrorTo4.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo4.TabIndex = 46
		Me.MirrorTo4.Text = "-"
		Me.MirrorTo4.valrevexDisableText = True
		Me.MirrorTo4.valrevexDpAdditionalValue = "-"
		Me.MirrorTo4.valrevexDpArrayIndex = 4
		Me.MirrorTo4.valrevexDpMax = 15
		Me.MirrorTo4.valrevexDpMin = 1
		Me.MirrorTo4.valrevexDpName = "MirrorPort"
		Me.MirrorTo4.valrevexGrpIndex = 5
		'
		'VLanId6
		'
		Me.VLanId6.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId6.ForeColor = System.Drawing.Color.Black
		Me.VLanId6.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId6.ItemHeight = 13
		Me.VLanId6.Location = New System.Drawing.Point(160, 164)
		Me.VLanId6.MaxDropDownItems = 15
		Me.VLanId6.Name = "VLanId6"
		Me.VLanId6.Size = New System.Drawing.Size(40, 21)
		Me.VLanId6.TabIndex = 63
		Me.VLanId6.valrevexDisableText = False
		Me.VLanId6.valrevexDpAdditionalValue = ""
		Me.VLanId6.valrevexDpArrayIndex = 6
		Me.VLanId6.valrevexDpFillType = 1
		Me.VLanId6.valrevexDpMax = 63
		Me.VLanId6.valrevexDpMin = 1
		Me.VLanId6.valrevexDpName = "PVLanId"
		Me.VLanId6.valrevexGrpIndex = 5
		'
		'VLanId5
		'
		Me.VLanId5.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId5.ForeColor = System.Drawing.Color.Black
		Me.VLanId5.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId5.ItemHeight = 13
		Me.VLanId5.Location = New System.Drawing.Point(160, 143)
		Me.VLanId5.MaxDropDownItems = 15
		Me.VLanId5.Name = "VLanId5"
		Me.VLanId5.Size = New System.Drawing.Size(40, 21)
		Me.VLanId5.TabIndex = 51
		Me.VLanId5.valrevexDisableText = False
		Me.VLanId5.valrevexDpAdditionalValue = ""
		Me.VLanId5.valrevexDpArrayIndex = 5
		Me.VLanId5.valrevexDpFillType = 1
		Me.VLanId5.valrevexDpMax = 63
		Me.VLanId5.valrevexDpMin = 1
		Me.VLanId5.valrevexDpName = "PVLanId"
		Me.VLanId5.valrevexGrpIndex = 5
		'
		'VLanId4
		'
		Me.VLanId4.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId4.ForeColor = System.Drawing.Color.Black
		Me.VLanId4.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId4.ItemHeight = 13
		Me.VLanId4.Location = New System.Drawing.Point(160, 122)
		Me.VLanId4.MaxDropDownItems = 15
		Me.VLanId4.Name = "VLanId4"
		Me.VLanId4.Size = New System.Drawing.Size(40, 21)
		Me.VLanId4.TabIndex = 39
		Me.VLanId4.valrevexDisableText = False
		Me.VLanId4.valrevexDpAdditionalValue = ""
		Me.VLanId4.valrevexDpArrayIndex = 4
		Me.VLanId4.valrevexDpFillType = 1
		Me.VLanId4.valrevexDpMax = 63
		Me.VLanId4.valrevexDpMin = 1
		Me.VLanId4.valrevexDpName = "PVLanId"
		Me.VLanId4.valrevexGrpIndex = 5
		'
		'VLanId3
		'
		Me.VLanId3.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId3.ForeColor = System.Drawing.Color.Black
		Me.VLanId3.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId3.ItemHeight = 13
		Me.VLanId3.Location = New System.Drawing.Point(160, 101)
		Me.VLanId3.MaxDropDownItems = 15
		Me.VLanId3.Name = "VLanId3"
		Me.VLanId3.Size = New System.Drawing.Size(40, 21)
		Me.VLanId3.TabIndex = 28
		Me.VLanId3.valrevexDisableText = False
		Me.VLanId3.valrevexDpAdditionalValue = ""
		Me.VLanId3.valrevexDpArrayIndex = 3
		Me.VLanId3.valrevexDpFillType = 1
		Me.VLanId3.valrevexDpMax = 63
		Me.VLanId3.valrevexDpMin = 1
		Me.VLanId3.valrevexDpName = "PVLanId"
		Me.VLanId3.valrevexGrpIndex = 5
		'
		'VLanId2
		'
		Me.VLanId2.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId2.ForeColor = System.Drawing.Color.Black
		Me.VLanId2.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId2.ItemHeight = 13
		Me.VLanId2.Location = New System.Drawing.Point(160, 80)
		Me.VLanId2.MaxDropDownItems = 15
		Me.VLanId2.Name = "VLanId2"
		Me.VLanId2.Size = New System.Drawing.Size(40, 21)
		Me.VLanId2.TabIndex = 16
		Me.VLanId2.valrevexDisableText = False
		Me.VLanId2.valrevexDpAdditionalValue = ""
		Me.VLanId2.valrevexDpArrayIndex = 2
		Me.VLanId2.valrevexDpFillType = 1
		Me.VLanId2.valrevexDpMax = 63
		Me.VLanId2.valrevexDpMin = 1
		Me.VLanId2.valrevexDpName = "PVLanId"
		Me.VLanId2.valrevexGrpIndex = 5
		'
		'PortStatus6
		'
		Me.PortStatus6.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus6.ForeColor = System.Drawing.Color.Black
		Me.PortStatus6.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus6.Location = New System.Drawing.Point(88, 164)
		Me.PortStatus6.Name = "PortStatus6"
		Me.PortStatus6.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus6.TabIndex = 62
		Me.PortStatus6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus6.valrevexDisableBackColor = True
		Me.PortStatus6.valrevexDisableText = False
		Me.PortStatus6.valrevexDpArrayIndex = 6
		Me.PortStatus6.valrevexDpName = "EtherportStatus"
		Me.PortStatus6.valrevexGrpIndex = 4
		Me.PortStatus6.valrevexUpdateToDefaultColor = True
		'
		'PortStatus5
		'
		Me.PortStatus5.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus5.ForeColor = System.Drawing.Color.Black
		Me.PortStatus5.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus5.Location = New System.Drawing.Point(88, 143)
		Me.PortStatus5.Name = "PortStatus5"
		Me.PortStatus5.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus5.TabIndex = 50
		Me.PortStatus5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus5.valrevexDisableBackColor = True
		Me.PortStatus5.valrevexDisableText = False
		Me.PortStatus5.valrevexDpArrayIndex = 5
		Me.PortStatus5.valrevexDpName = "EtherportStatus"
		Me.PortStatus5.valrevexGrpIndex = 4
		Me.PortStatus5.valrevexUpdateToDefaultColor = True
		'
		'PortStatus4
		'
		Me.PortStatus4.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus4.ForeColor = System.Drawing.Color.Black
		Me.PortStatus4.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus4.Location = New System.Drawing.Point(88, 122)
		Me.PortStatus4.Name = "PortStatus4"
		Me.PortStatus4.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus4.TabIndex = 38
		Me.PortStatus4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus4.valrevexDisableBackColor = True
		Me.PortStatus4.valrevexDisableText = False
		Me.PortStatus4.valrevexDpArrayIndex = 4
		Me.PortStatus4.valrevexDpName = "EtherportStatus"
		Me.PortStatus4.valrevexGrpIndex = 4
		Me.PortStatus4.valrevexUpdateToDefaultColor = True
		'
		'PortStatus3
		'
		Me.PortStatus3.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus3.ForeColor = System.Drawing.Color.Black
		Me.PortStatus3.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus3.Location = New System.Drawing.Point(88, 101)
		Me.PortStatus3.Name = "PortStatus3"
		Me.PortStatus3.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus3.TabIndex = 27
		Me.PortStatus3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus3.valrevexDisableBackColor = True
		Me.PortStatus3.valrevexDisableText = False
		Me.PortStatus3.valrevexDpArrayIndex = 3
		Me.PortStatus3.valrevexDpName = "EtherportStatus"
		Me.PortStatus3.valrevexGrpIndex = 4
		Me.PortStatus3.valrevexUpdateToDefaultColor = True
		'
		'AlmEnable1
		'
		Me.AlmEnable1.BackColor = System.Drawing.SystemColors.Window
		Me.AlmEnable1.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.AlmEnable1.ForeColor = System.Drawing.Color.Black
		Me.AlmEnable1.Location = New System.Drawing.Point(52, 59)
		Me.AlmEnable1.Name = "AlmEnable1"
		Me.AlmEnable1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.AlmEnable1.Size = New System.Drawing.Size(16, 21)
		Me.AlmEnable1.TabIndex = 2
		Me.AlmEnable1.UseVisualStyleBackColor = False
		Me.AlmEnable1.valrevexDisableBackColor = False
		Me.AlmEnable1.valrevexDisableText = False
		Me.AlmEnable1.valrevexDpArrayIndex = 1
		Me.AlmEnable1.valrevexDpName = "AlarmEnabled"
		Me.AlmEnable1.valrevexGrpIndex = 5
		'
		'Assigned1
		'
		Me.Assigned1.BackColor = System.Drawing.SystemColors.Window
		Me.Assigned1.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.Assigned1.ForeColor = System.Drawing.Color.Black
		Me.Assigned1.Location = New System.Drawing.Point(24, 59)
		Me.Assigned1.Name = "Assigned1"
		Me.Assigned1.RightToLeft = System.Windows.Forms.RightToLeft.No
		Me.Assigned1.Size = New System.Drawing.Size(16, 21)
		Me.Assigned1.TabIndex = 1
		Me.Assigned1.UseVisualStyleBackColor = False
		Me.Assigned1.valrevexDisableBackColor = False
		Me.Assigned1.valrevexDisableText = False
		Me.Assigned1.valrevexDpArrayIndex = 1
		Me.Assigned1.valrevexDpName = "PortAssigned"
		Me.Assigned1.valrevexGrpIndex = 5
		'
		'VLanId1
		'
		Me.VLanId1.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId1.ForeColor = System.Drawing.Color.Black
		Me.VLanId1.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId1.ItemHeight = 13
		Me.VLanId1.Location = New System.Drawing.Point(160, 59)
		Me.VLanId1.MaxDropDownItems = 15
		Me.VLanId1.Name = "VLanId1"
		Me.VLanId1.Size = New System.Drawing.Size(40, 21)
		Me.VLanId1.TabIndex = 4
		Me.VLanId1.valrevexDisableText = False
		Me.VLanId1.valrevexDpAdditionalValue = ""
		Me.VLanId1.valrevexDpArrayIndex = 1
		Me.VLanId1.valrevexDpFillType = 1
		Me.VLanId1.valrevexDpMax = 63
		Me.VLanId1.valrevexDpMin = 1
		Me.VLanId1.valrevexDpName = "PVLanId"
		Me.VLanId1.valrevexGrpIndex = 5
		'
		'PortStatus7
		'
		Me.PortStatus7.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus7.ForeColor = System.Drawing.Color.Black
		Me.PortStatus7.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus7.Location = New System.Drawing.Point(88, 185)
		Me.PortStatus7.Name = "PortStatus7"
		Me.PortStatus7.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus7.TabIndex = 74
		Me.PortStatus7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus7.valrevexDisableBackColor = True
		Me.PortStatus7.valrevexDisableText = False
		Me.PortStatus7.valrevexDpArrayIndex = 7
		Me.PortStatus7.valrevexDpName = "EtherportStatus"
		Me.PortStatus7.valrevexGrpIndex = 4
		Me.PortStatus7.valrevexUpdateToDefaultColor = True
		'
		'VLanId8
		'
		Me.VLanId8.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId8.ForeColor = System.Drawing.Color.Black
		Me.VLanId8.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId8.ItemHeight = 13
		Me.VLanId8.Location = New System.Drawing.Point(160, 206)
		Me.VLanId8.MaxDropDownItems = 15
		Me.VLanId8.Name = "VLanId8"
		Me.VLanId8.Size = New System.Drawing.Size(40, 21)
		Me.VLanId8.TabIndex = 87
		Me.VLanId8.valrevexDisableText = False
		Me.VLanId8.valrevexDpAdditionalValue = ""
		Me.VLanId8.valrevexDpArrayIndex = 8
		Me.VLanId8.valrevexDpFillType = 1
		Me.VLanId8.valrevexDpMax = 63
		Me.VLanId8.valrevexDpMin = 1
		Me.VLanId8.valrevexDpName = "PVLanId"
		Me.VLanId8.valrevexGrpIndex = 5
		'
		'VLanId7
		'
		Me.VLanId7.BackColor = System.Drawing.SystemColors.Window
		Me.VLanId7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.VLanId7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.VLanId7.ForeColor = System.Drawing.Color.Black
		Me.VLanId7.FormatToType = ValrevexComboBox.FormatType.None
		Me.VLanId7.ItemHeight = 13
		Me.VLanId7.Location = New System.Drawing.Point(160, 185)
		Me.VLanId7.MaxDropDownItems = 15
		Me.VLanId7.Name = "VLanId7"
		Me.VLanId7.Size = New System.Drawing.Size(40, 21)
		Me.VLanId7.TabIndex = 75
		Me.VLanId7.valrevexDisableText = False
		Me.VLanId7.valrevexDpAdditionalValue = ""
		Me.VLanId7.valrevexDpArrayIndex = 7
		Me.VLanId7.valrevexDpFillType = 1
		Me.VLanId7.valrevexDpMax = 63
		Me.VLanId7.valrevexDpMin = 1
		Me.VLanId7.valrevexDpName = "PVLanId"
		Me.VLanId7.valrevexGrpIndex = 5
		'
		'MirrorTo3
		'
		Me.MirrorTo3.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo3.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo3.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo3.ItemHeight = 13
		Me.MirrorTo3.Location = New System.Drawing.Point(406, 101)
		Me.MirrorTo3.MaxDropDownItems = 15
		Me.MirrorTo3.Name = "MirrorTo3"
		Me.MirrorTo3.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo3.TabIndex = 34
		Me.MirrorTo3.Text = "-"
		Me.MirrorTo3.valrevexDisableText = True
		Me.MirrorTo3.valrevexDpAdditionalValue = "-"
		Me.MirrorTo3.valrevexDpArrayIndex = 3
		Me.MirrorTo3.valrevexDpMax = 15
		Me.MirrorTo3.valrevexDpMin = 1
		Me.MirrorTo3.valrevexDpName = "MirrorPort"
		Me.MirrorTo3.valrevexGrpIndex = 5
		'
		'MirrorTo2
		'
		Me.MirrorTo2.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo2.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo2.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo2.ItemHeight = 13
		Me.MirrorTo2.Location = New System.Drawing.Point(406, 80)
		Me.MirrorTo2.MaxDropDownItems = 15
		Me.MirrorTo2.Name = "MirrorTo2"
		Me.MirrorTo2.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo2.TabIndex = 23
		Me.MirrorTo2.Text = "-"
		Me.MirrorTo2.valrevexDisableText = True
		Me.MirrorTo2.valrevexDpAdditionalValue = "-"
		Me.MirrorTo2.valrevexDpArrayIndex = 2
		Me.MirrorTo2.valrevexDpMax = 15
		Me.MirrorTo2.valrevexDpMin = 1
		Me.MirrorTo2.valrevexDpName = "MirrorPort"
		Me.MirrorTo2.valrevexGrpIndex = 5
		'
		'lblMirror
		'
		Me.lblMirror.Font = New Font("Tahoma", 9.0!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.lblMirror.Location = New System.Drawing.Point(406, 26)
		Me.lblMirror.Name = "lblMirror"
		Me.lblMirror.Size = New System.Drawing.Size(42, 12)
		Me.lblMirror.TabIndex = 877
		Me.lblMirror.Text = "Mirror"
		Me.lblMirror.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'MirrorTo1
		'
		Me.MirrorTo1.BackColor = System.Drawing.SystemColors.Control
		Me.MirrorTo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
		Me.MirrorTo1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.MirrorTo1.ForeColor = System.Drawing.Color.Black
		Me.MirrorTo1.FormatToType = ValrevexComboBox.FormatType.None
		Me.MirrorTo1.ItemHeight = 13
		Me.MirrorTo1.Location = New System.Drawing.Point(406, 59)
		Me.MirrorTo1.MaxDropDownItems = 15
		Me.MirrorTo1.Name = "MirrorTo1"
		Me.MirrorTo1.Size = New System.Drawing.Size(42, 21)
		Me.MirrorTo1.TabIndex = 11
		Me.MirrorTo1.Text = "-"
		Me.MirrorTo1.valrevexDisableText = True
		Me.MirrorTo1.valrevexDpAdditionalValue = "-"
		Me.MirrorTo1.valrevexDpArrayIndex = 1
		Me.MirrorTo1.valrevexDpMax = 15
		Me.MirrorTo1.valrevexDpMin = 1
		Me.MirrorTo1.valrevexDpName = "MirrorPort"
		Me.MirrorTo1.valrevexGrpIndex = 5
		'
		'LanType1
		'
		Me.LanType1.BackColor = System.Drawing.SystemColors.Control
		Me.LanType1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanType1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanType1.ForeColor = System.Drawing.Color.Black
		Me.LanType1.FormatToType = ValrevexLabel.FormatType.None
		Me.LanType1.Location = New System.Drawing.Point(206, 59)
		Me.LanType1.Name = "LanType1"
		Me.LanType1.Size = New System.Drawing.Size(34, 21)
		Me.LanType1.TabIndex = 5
		Me.LanType1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanType1.valrevexDisableBackColor = False
		Me.LanType1.valrevexDisableText = False
		Me.LanType1.valrevexDpArrayIndex = 1
		Me.LanType1.valrevexDpName = "LanMode"
		Me.LanType1.valrevexGrpIndex = 4
		'
		'LanType2
		'
		Me.LanType2.BackColor = System.Drawing.SystemColors.Control
		Me.LanType2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanType2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanType2.ForeColor = System.Drawing.Color.Black
		Me.LanType2.FormatToType = ValrevexLabel.FormatType.None
		Me.LanType2.Location = New System.Drawing.Point(206, 80)
		Me.LanType2.Name = "LanType2"
		Me.LanType2.Size = New System.Drawing.Size(34, 21)
		Me.LanType2.TabIndex = 17
		Me.LanType2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanType2.valrevexDisableBackColor = False
		Me.LanType2.valrevexDisableText = False
		Me.LanType2.valrevexDpArrayIndex = 2
		Me.LanType2.valrevexDpName = "LanMode"
		Me.LanType2.valrevexGrpIndex = 4
		'
		'LanSfp2
		'
		Me.LanSfp2.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp2.ForeColor = System.Drawing.Color.Black
		Me.LanSfp2.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp2.Location = New System.Drawing.Point(206, 80)
		Me.LanSfp2.Name = "LanSfp2"
		Me.LanSfp2.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp2.TabIndex = 18
		Me.LanSfp2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp2.valrevexDisableBackColor = False
		Me.LanSfp2.valrevexDisableText = False
		Me.LanSfp2.valrevexDpArrayIndex = 2
		Me.LanSfp2.valrevexDpName = "SfpFiber"
		Me.LanSfp2.valrevexGrpIndex = 4
		'
		'LanSfp3
		'
		Me.LanSfp3.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp3.ForeColor = System.Drawing.Color.Black
		Me.LanSfp3.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp3.Location = New System.Drawing.Point(206, 101)
		Me.LanSfp3.Name = "LanSfp3"
		Me.LanSfp3.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp3.TabIndex = 30
		Me.LanSfp3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp3.valrevexDisableBackColor = False
		Me.LanSfp3.valrevexDisableText = False
		Me.LanSfp3.valrevexDpArrayIndex = 3
		Me.LanSfp3.valrevexDpName = "SfpFiber"
		Me.LanSfp3.valrevexGrpIndex = 4
		'
		'LanSfp4
		'
		Me.LanSfp4.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp4.ForeColor = System.Drawing.Color.Black
		Me.LanSfp4.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp4.Location = New System.Drawing.Point(206, 122)
		Me.LanSfp4.Name = "LanSfp4"
		Me.LanSfp4.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp4.TabIndex = 41
		Me.LanSfp4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp4.valrevexDisableBackColor = False
		Me.LanSfp4.valrevexDisableText = False
		Me.LanSfp4.valrevexDpArrayIndex = 4
		Me.LanSfp4.valrevexDpName = "SfpFiber"
		Me.LanSfp4.valrevexGrpIndex = 4
		'
		'LanSfp5
		'
		Me.LanSfp5.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp5.ForeColor = System.Drawing.Color.Black
		Me.LanSfp5.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp5.Location = New System.Drawing.Point(206, 143)
		Me.LanSfp5.Name = "LanSfp5"
		Me.LanSfp5.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp5.TabIndex = 53
		Me.LanSfp5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp5.valrevexDisableBackColor = False
		Me.LanSfp5.valrevexDisableText = False
		Me.LanSfp5.valrevexDpArrayIndex = 5
		Me.LanSfp5.valrevexDpName = "SfpFiber"
		Me.LanSfp5.valrevexGrpIndex = 4
		'
		'LanSfp6
		'
		Me.LanSfp6.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp6.ForeColor = System.Drawing.Color.Black
		Me.LanSfp6.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp6.Location = New System.Drawing.Point(206, 164)
		Me.LanSfp6.Name = "LanSfp6"
		Me.LanSfp6.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp6.TabIndex = 65
		Me.LanSfp6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp6.valrevexDisableBackColor = False
		Me.LanSfp6.valrevexDisableText = False
		Me.LanSfp6.valrevexDpArrayIndex = 6
		Me.LanSfp6.valrevexDpName = "SfpFiber"
		Me.LanSfp6.valrevexGrpIndex = 4
		'
		'LanSfp7
		'
		Me.LanSfp7.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp7.ForeColor = System.Drawing.Color.Black
		Me.LanSfp7.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp7.Location = New System.Drawing.Point(206, 185)
		Me.LanSfp7.Name = "LanSfp7"
		Me.LanSfp7.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp7.TabIndex = 77
		Me.LanSfp7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp7.valrevexDisableBackColor = False
		Me.LanSfp7.valrevexDisableText = False
		Me.LanSfp7.valrevexDpArrayIndex = 7
		Me.LanSfp7.valrevexDpName = "SfpFiber"
		Me.LanSfp7.valrevexGrpIndex = 4
		'
		'LanSfp1
		'
		Me.LanSfp1.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp1.ForeColor = System.Drawing.Color.Black
		Me.LanSfp1.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp1.Location = New System.Drawing.Point(206, 59)
		Me.LanSfp1.Name = "LanSfp1"
		Me.LanSfp1.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp1.TabIndex = 6
		Me.LanSfp1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp1.valrevexDisableBackColor = False
		Me.LanSfp1.valrevexDisableText = False
		Me.LanSfp1.valrevexDpArrayIndex = 1
		Me.LanSfp1.valrevexDpName = "SfpFiber"
		Me.LanSfp1.valrevexGrpIndex = 4
		'
		'PortStatus2
		'
		Me.PortStatus2.BackColor = System.Drawing.SystemColors.Control
		Me.PortStatus2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.PortStatus2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.PortStatus2.ForeColor = System.Drawing.Color.Black
		Me.PortStatus2.FormatToType = ValrevexLabel.FormatType.None
		Me.PortStatus2.Location = New System.Drawing.Point(88, 80)
		Me.PortStatus2.Name = "PortStatus2"
		Me.PortStatus2.Size = New System.Drawing.Size(66, 21)
		Me.PortStatus2.TabIndex = 15
		Me.PortStatus2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.PortStatus2.valrevexDisableBackColor = True
		Me.PortStatus2.valrevexDisableText = False
		Me.PortStatus2.valrevexDpArrayIndex = 2
		Me.PortStatus2.valrevexDpName = "EtherportStatus"
		Me.PortStatus2.valrevexGrpIndex = 4
		Me.PortStatus2.valrevexUpdateToDefaultColor = True
		'
		'LanType8
		'
		Me.LanType8.BackColor = System.Drawing.SystemColors.Control
		Me.LanType8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanType8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanType8.ForeColor = System.Drawing.Color.Black
		Me.LanType8.FormatToType = ValrevexLabel.FormatType.None
		Me.LanType8.Location = New System.Drawing.Point(206, 206)
		Me.LanType8.Name = "LanType8"
		Me.LanType8.Size = New System.Drawing.Size(34, 21)
		Me.LanType8.TabIndex = 88
		Me.LanType8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanType8.valrevexDisableBackColor = False
		Me.LanType8.valrevexDisableText = False
		Me.LanType8.valrevexDpArrayIndex = 8
		Me.LanType8.valrevexDpName = "LanMode"
		Me.LanType8.valrevexGrpIndex = 4
		'
		'LanSfp8
		'
		Me.LanSfp8.BackColor = System.Drawing.SystemColors.Control
		Me.LanSfp8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanSfp8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanSfp8.ForeColor = System.Drawing.Color.Black
		Me.LanSfp8.FormatToType = ValrevexLabel.FormatType.None
		Me.LanSfp8.Location = New System.Drawing.Point(206, 206)
		Me.LanSfp8.Name = "LanSfp8"
		Me.LanSfp8.Size = New System.Drawing.Size(34, 21)
		Me.LanSfp8.TabIndex = 89
		Me.LanSfp8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanSfp8.valrevexDisableBackColor = False
		Me.LanSfp8.valrevexDisableText = False
		Me.LanSfp8.valrevexDpArrayIndex = 8
		Me.LanSfp8.valrevexDpName = "SfpFiber"
		Me.LanSfp8.valrevexGrpIndex = 4
		'
		'LanMode1
		'
		Me.LanMode1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode1.Location = New System.Drawing.Point(244, 59)
		Me.LanMode1.Name = "LanMode1"
		Me.LanMode1.Size = New System.Drawing.Size(48, 21)
		Me.LanMode1.TabIndex = 7
		Me.LanMode1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanDist1
		'
		Me.LanDist1.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist1.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist1.ForeColor = System.Drawing.Color.Black
		Me.LanDist1.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist1.Location = New System.Drawing.Point(244, 59)
		Me.LanDist1.Name = "LanDist1"
		Me.LanDist1.Size = New System.Drawing.Size(48, 21)
		Me.LanDist1.TabIndex = 8
		Me.LanDist1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanDist1.valrevexDisableBackColor = False
		Me.LanDist1.valrevexDisableText = False
		Me.LanDist1.valrevexDpArrayIndex = 1
		Me.LanDist1.valrevexDpName = "SfpStatus2"
		Me.LanDist1.valrevexGrpIndex = 4
		'
		'LanMode2
		'
		Me.LanMode2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode2.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode2.Location = New System.Drawing.Point(244, 80)
		Me.LanMode2.Name = "LanMode2"
		Me.LanMode2.Size = New System.Drawing.Size(48, 21)
		Me.LanMode2.TabIndex = 19
		Me.LanMode2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode3
		'
		Me.LanMode3.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode3.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode3.Location = New System.Drawing.Point(244, 101)
		Me.LanMode3.Name = "LanMode3"
		Me.LanMode3.Size = New System.Drawing.Size(48, 21)
		Me.LanMode3.TabIndex = 31
		Me.LanMode3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode4
		'
		Me.LanMode4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode4.Location = New System.Drawing.Point(244, 122)
		Me.LanMode4.Name = "LanMode4"
		Me.LanMode4.Size = New System.Drawing.Size(48, 21)
		Me.LanMode4.TabIndex = 42
		Me.LanMode4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode5
		'
		Me.LanMode5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode5.Location = New System.Drawing.Point(244, 143)
		Me.LanMode5.Name = "LanMode5"
		Me.LanMode5.Size = New System.Drawing.Size(48, 21)
		Me.LanMode5.TabIndex = 54
		Me.LanMode5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode6
		'
		Me.LanMode6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode6.Location = New System.Drawing.Point(244, 164)
		Me.LanMode6.Name = "LanMode6"
		Me.LanMode6.Size = New System.Drawing.Size(48, 21)
		Me.LanMode6.TabIndex = 66
		Me.LanMode6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode7
		'
		Me.LanMode7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode7.Location = New System.Drawing.Point(244, 185)
		Me.LanMode7.Name = "LanMode7"
		Me.LanMode7.Size = New System.Drawing.Size(48, 21)
		Me.LanMode7.TabIndex = 78
		Me.LanMode7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanMode8
		'
		Me.LanMode8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanMode8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanMode8.Location = New System.Drawing.Point(244, 206)
		Me.LanMode8.Name = "LanMode8"
		Me.LanMode8.Size = New System.Drawing.Size(48, 21)
		Me.LanMode8.TabIndex = 90
		Me.LanMode8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'
		'LanDist8
		'
		Me.LanDist8.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist8.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist8.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist8.ForeColor = System.Drawing.Color.Black
		Me.LanDist8.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist8.Location = New System.Drawing.Point(244, 206)
		Me.LanDist8.Name = "LanDist8"
		Me.LanDist8.Size = New System.Drawing.Size(48, 21)
		Me.LanDist8.TabIndex = 91
		Me.LanDist8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanDist8.valrevexDisableBackColor = False
		Me.LanDist8.valrevexDisableText = False
		Me.LanDist8.valrevexDpArrayIndex = 8
		Me.LanDist8.valrevexDpName = "SfpStatus2"
		Me.LanDist8.valrevexGrpIndex = 4
		'
		'LanDist7
		'
		Me.LanDist7.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist7.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist7.ForeColor = System.Drawing.Color.Black
		Me.LanDist7.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist7.Location = New System.Drawing.Point(244, 185)
		Me.LanDist7.Name = "LanDist7"
		Me.LanDist7.Size = New System.Drawing.Size(48, 21)
		Me.LanDist7.TabIndex = 79
		Me.LanDist7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanDist7.valrevexDisableBackColor = False
		Me.LanDist7.valrevexDisableText = False
		Me.LanDist7.valrevexDpArrayIndex = 7
		Me.LanDist7.valrevexDpName = "SfpStatus2"
		Me.LanDist7.valrevexGrpIndex = 4
		'
		'LanDist6
		'
		Me.LanDist6.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist6.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist6.ForeColor = System.Drawing.Color.Black
		Me.LanDist6.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist6.Location = New System.Drawing.Point(244, 164)
		Me.LanDist6.Name = "LanDist6"
		Me.LanDist6.Size = New System.Drawing.Size(48, 21)
		Me.LanDist6.TabIndex = 67
		Me.LanDist6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanDist6.valrevexDisableBackColor = False
		Me.LanDist6.valrevexDisableText = False
		Me.LanDist6.valrevexDpArrayIndex = 6
		Me.LanDist6.valrevexDpName = "SfpStatus2"
		Me.LanDist6.valrevexGrpIndex = 4
		'
		'LanDist5
		'
		Me.LanDist5.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist5.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist5.ForeColor = System.Drawing.Color.Black
		Me.LanDist5.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist5.Location = New System.Drawing.Point(244, 143)
		Me.LanDist5.Name = "LanDist5"
		Me.LanDist5.Size = New System.Drawing.Size(48, 21)
		Me.LanDist5.TabIndex = 55
		Me.LanDist5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.LanDist5.valrevexDisableBackColor = False
		Me.LanDist5.valrevexDisableText = False
		Me.LanDist5.valrevexDpArrayIndex = 5
		Me.LanDist5.valrevexDpName = "SfpStatus2"
		Me.LanDist5.valrevexGrpIndex = 4
		'
		'LanDist4
		'
		Me.LanDist4.BackColor = System.Drawing.SystemColors.Control
		Me.LanDist4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
		Me.LanDist4.Font = New Font("Tahoma", 8.25!, FontStyle.Regular, GraphicsUnit.Point, CType(0, Byte))
		Me.LanDist4.ForeColor = System.Drawing.Color.Black
		Me.LanDist4.FormatToType = ValrevexLabel.FormatType.None
		Me.LanDist4.Location = New System.Drawing.Point(244, 122)
		Me.LanDist4.Name = "LanDist4"
		Me.LanDist4.Size = New System.Drawing.Size(48, 21)
		Me.LanDist4.TabIndex = 43
	End Sub
End Class
