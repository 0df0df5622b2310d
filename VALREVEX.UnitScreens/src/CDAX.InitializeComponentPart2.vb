Imports ValrevexControls.ValrevexControls
Imports ValrevexObjects.ValrevexObjects
Imports VALREVEXDefinitions.VALREVEXDefinitions
Partial Public Class CDAX
    Inherits UnitBaseControl

#Region "Windows Form Designer generated code "
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
        Me.SoyR.Size = New System.Drawing.Size(104, 21)
        Me.SoyR.TabIndex = 95
        Me.SoyR.Text = "-"
        Me.SoyR.ValuesToDiscard = Nothing
        Me.SoyR.ValuesToKeep = Nothing
        Me.SoyR.valrevexDisableText = True
        Me.SoyR.valrevexDpAdditionalValue = Nothing
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "XpSOY"
        Me.SoyR.valrevexGrpIndex = 1
        Me.SoyS.BackColor = System.Drawing.SystemColors.Control
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = valrevexComboBox.FormatType.None
        Me.SoyS.Location = New System.Drawing.Point(100, 118)
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(104, 21)
        Me.SoyS.TabIndex = 94
        Me.SoyS.Text = "-"
        Me.SoyS.ValuesToDiscard = Nothing
        Me.SoyS.ValuesToKeep = Nothing
        Me.SoyS.valrevexDisableText = True
        Me.SoyS.valrevexDpAdditionalValue = Nothing
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "XpSOY"
        Me.SoyS.valrevexGrpIndex = 1
        Me.ForceP.BackColor = System.Drawing.SystemColors.Control
        Me.ForceP.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceP.ForeColor = System.Drawing.Color.Black
        Me.ForceP.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceP.ItemHeight = 13
        Me.ForceP.Location = New System.Drawing.Point(430, 97)
        Me.ForceP.MaxDropDownItems = 15
        Me.ForceP.Name = "ForceP"
        Me.ForceP.Size = New System.Drawing.Size(104, 21)
        Me.ForceP.TabIndex = 102
        Me.ForceP.Text = "-"
        Me.ForceP.ValuesToDiscard = Nothing
        Me.ForceP.ValuesToKeep = Nothing
        Me.ForceP.valrevexDisableText = True
        Me.ForceP.valrevexDpAdditionalValue = Nothing
        Me.ForceP.valrevexDpArrayIndex = 3
        Me.ForceP.valrevexDpMax = 0
        Me.ForceP.valrevexDpMin = 0
        Me.ForceP.valrevexDpName = "XpForce"
        Me.ForceP.valrevexGrpIndex = 1
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Control
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(320, 97)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(104, 21)
        Me.ForceQ.TabIndex = 101
        Me.ForceQ.Text = "-"
        Me.ForceQ.ValuesToDiscard = Nothing
        Me.ForceQ.ValuesToKeep = Nothing
        Me.ForceQ.valrevexDisableText = True
        Me.ForceQ.valrevexDpAdditionalValue = Nothing
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "XpForce"
        Me.ForceQ.valrevexGrpIndex = 1
        Me.ForceR.BackColor = System.Drawing.SystemColors.Control
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(210, 97)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(104, 21)
        Me.ForceR.TabIndex = 100
        Me.ForceR.Text = "-"
        Me.ForceR.ValuesToDiscard = Nothing
        Me.ForceR.ValuesToKeep = Nothing
        Me.ForceR.valrevexDisableText = True
        Me.ForceR.valrevexDpAdditionalValue = Nothing
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "XpForce"
        Me.ForceR.valrevexGrpIndex = 1
        Me.ForceS.BackColor = System.Drawing.SystemColors.Control
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = valrevexComboBox.FormatType.None
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(100, 97)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(104, 21)
        Me.ForceS.TabIndex = 99
        Me.ForceS.Text = "-"
        Me.ForceS.ValuesToDiscard = Nothing
        Me.ForceS.ValuesToKeep = Nothing
        Me.ForceS.valrevexDisableText = True
        Me.ForceS.valrevexDpAdditionalValue = Nothing
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "XpForce"
        Me.ForceS.valrevexGrpIndex = 1
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 97)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(88, 18)
        Me.lblForce.TabIndex = 98
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "XpForce"
        Me.lblForce.valrevexGrpIndex = 1
        Me.OutputP.BackColor = System.Drawing.SystemColors.Control
        Me.OutputP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputP.ForeColor = System.Drawing.Color.Black
        Me.OutputP.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputP.Location = New System.Drawing.Point(430, 58)
        Me.OutputP.Name = "OutputP"
        Me.OutputP.Size = New System.Drawing.Size(104, 18)
        Me.OutputP.TabIndex = 87
        Me.OutputP.Text = "-"
        Me.OutputP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputP.valrevexDisableBackColor = False
        Me.OutputP.valrevexDisableText = False
        Me.OutputP.valrevexDpName = "XpOutputP"
        Me.OutputP.valrevexGrpIndex = 1
        Me.StatusP.BackColor = System.Drawing.SystemColors.Control
        Me.StatusP.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusP.ForeColor = System.Drawing.Color.Black
        Me.StatusP.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusP.Location = New System.Drawing.Point(430, 40)
        Me.StatusP.Name = "StatusP"
        Me.StatusP.Size = New System.Drawing.Size(104, 18)
        Me.StatusP.TabIndex = 82
        Me.StatusP.Text = "-"
        Me.StatusP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusP.valrevexDisableBackColor = False
        Me.StatusP.valrevexDisableText = False
        Me.StatusP.valrevexDpName = "XpStatusP"
        Me.StatusP.valrevexGrpIndex = 1
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputQ.Location = New System.Drawing.Point(320, 58)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(104, 18)
        Me.OutputQ.TabIndex = 86
        Me.OutputQ.Text = "-"
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpName = "XpOutputQ"
        Me.OutputQ.valrevexGrpIndex = 1
        Me.StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusQ.ForeColor = System.Drawing.Color.Black
        Me.StatusQ.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusQ.Location = New System.Drawing.Point(320, 40)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(104, 18)
        Me.StatusQ.TabIndex = 81
        Me.StatusQ.Text = "-"
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusQ.valrevexDisableBackColor = False
        Me.StatusQ.valrevexDisableText = False
        Me.StatusQ.valrevexDpName = "XpStatusQ"
        Me.StatusQ.valrevexGrpIndex = 1
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputR.Location = New System.Drawing.Point(210, 58)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(104, 18)
        Me.OutputR.TabIndex = 85
        Me.OutputR.Text = "-"
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpName = "XpOutputR"
        Me.OutputR.valrevexGrpIndex = 1
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusR.ForeColor = System.Drawing.Color.Black
        Me.StatusR.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusR.Location = New System.Drawing.Point(210, 40)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(104, 18)
        Me.StatusR.TabIndex = 80
        Me.StatusR.Text = "-"
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusR.valrevexDisableBackColor = False
        Me.StatusR.valrevexDisableText = False
        Me.StatusR.valrevexDpName = "XpStatusR"
        Me.StatusR.valrevexGrpIndex = 1
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = valrevexLabel.FormatType.Int
        Me.OutputS.Location = New System.Drawing.Point(100, 58)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(104, 18)
        Me.OutputS.TabIndex = 84
        Me.OutputS.Text = "-"
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "XpOutputS"
        Me.OutputS.valrevexGrpIndex = 1
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusS.ForeColor = System.Drawing.Color.Black
        Me.StatusS.FormatToType = valrevexLabel.FormatType.Int
        Me.StatusS.Location = New System.Drawing.Point(100, 40)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(104, 18)
        Me.StatusS.TabIndex = 79
        Me.StatusS.Text = "-"
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusS.valrevexDisableBackColor = False
        Me.StatusS.valrevexDisableText = False
        Me.StatusS.valrevexDpName = "XpStatusS"
        Me.StatusS.valrevexGrpIndex = 1
        Me.lblJvtP.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtP.Location = New System.Drawing.Point(430, 10)
        Me.lblJvtP.Name = "lblJvtP"
        Me.lblJvtP.Size = New System.Drawing.Size(104, 13)
        Me.lblJvtP.TabIndex = 580
        Me.lblJvtP.Text = "Port P"
        Me.lblJvtP.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtQ.Location = New System.Drawing.Point(320, 10)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(104, 13)
        Me.lblJvtQ.TabIndex = 579
        Me.lblJvtQ.Text = "Port Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtR.Location = New System.Drawing.Point(210, 10)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(104, 13)
        Me.lblJvtR.TabIndex = 578
        Me.lblJvtR.Text = "Port R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtS.Location = New System.Drawing.Point(100, 10)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(104, 13)
        Me.lblJvtS.TabIndex = 577
        Me.lblJvtS.Text = "Port S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 40)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(88, 18)
        Me.lblStatus.TabIndex = 78
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "XpStatusS"
        Me.lblStatus.valrevexGrpIndex = 1
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 58)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(88, 18)
        Me.lblOutput.TabIndex = 83
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "XpOutputS"
        Me.lblOutput.valrevexGrpIndex = 1
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 118)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(88, 18)
        Me.lblSoy.TabIndex = 93
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "XpSOY"
        Me.lblSoy.valrevexGrpIndex = 1
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 76)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(88, 18)
        Me.lblPriority.TabIndex = 88
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "XpPriority"
        Me.lblPriority.valrevexGrpIndex = 1
        Me.grbSlotInfo.Controls.Add(Me.ClearXConnect)
        Me.grbSlotInfo.Controls.Add(Me.Label1)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold3)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold4)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold5)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold6)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold7)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold2)
        Me.grbSlotInfo.Controls.Add(Me.BerThreshold1)
        Me.grbSlotInfo.Controls.Add(Me.Label136)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte3)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte4)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte5)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte6)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte7)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte2)
        Me.grbSlotInfo.Controls.Add(Me.Label134)
        Me.grbSlotInfo.Controls.Add(Me.XmtTestByte1)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte7)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte6)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte5)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte4)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte3)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte2)
        Me.grbSlotInfo.Controls.Add(Me.RcvTestByte1)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount7)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount6)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount5)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount4)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount3)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount2)
        Me.grbSlotInfo.Controls.Add(Me.FarBerCount1)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount7)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount6)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount5)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount4)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount3)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount2)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCount1)
        Me.grbSlotInfo.Controls.Add(Me.BerCount7)
        Me.grbSlotInfo.Controls.Add(Me.BerCount6)
        Me.grbSlotInfo.Controls.Add(Me.BerCount5)
        Me.grbSlotInfo.Controls.Add(Me.BerCount4)
        Me.grbSlotInfo.Controls.Add(Me.BerCount3)
        Me.grbSlotInfo.Controls.Add(Me.BerCount2)
        Me.grbSlotInfo.Controls.Add(Me.BerCount1)
        Me.grbSlotInfo.Controls.Add(Me.CvCount7)
        Me.grbSlotInfo.Controls.Add(Me.CvCount6)
        Me.grbSlotInfo.Controls.Add(Me.CvCount5)
        Me.grbSlotInfo.Controls.Add(Me.CvCount4)
        Me.grbSlotInfo.Controls.Add(Me.CvCount3)
        Me.grbSlotInfo.Controls.Add(Me.CvCount2)
        Me.grbSlotInfo.Controls.Add(Me.CvCount1)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus7)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus6)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus5)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus4)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus3)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus2)
        Me.grbSlotInfo.Controls.Add(Me.SlotStatus1)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt7)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt6)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt5)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt4)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt3)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt2)
        Me.grbSlotInfo.Controls.Add(Me.JvtVt1)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned7)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned6)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned5)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned4)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned3)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned2)
        Me.grbSlotInfo.Controls.Add(Me.SlotAssigned1)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot7)
        Me.grbSlotInfo.Controls.Add(Me.Label67)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot5)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot4)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot3)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot2)
        Me.grbSlotInfo.Controls.Add(Me.lblSlot1)
        Me.grbSlotInfo.Controls.Add(Me.lblFarCvCount)
        Me.grbSlotInfo.Controls.Add(Me.lblBerCount)
        Me.grbSlotInfo.Controls.Add(Me.lblCvCount)
        Me.grbSlotInfo.Controls.Add(Me.lblXmtTestByte)
        Me.grbSlotInfo.Controls.Add(Me.lblRcvTestByte)
        Me.grbSlotInfo.Controls.Add(Me.lblFarBerCount)
        Me.grbSlotInfo.Controls.Add(Me.lblSlotVt)
        Me.grbSlotInfo.Controls.Add(Me.lblSlotAssigned)
        Me.grbSlotInfo.Controls.Add(Me.lblBerThreshold)
        Me.grbSlotInfo.Controls.Add(Me.CvCntClrAll)
        Me.grbSlotInfo.Controls.Add(Me.FarCvCntClrAll)
        Me.grbSlotInfo.Controls.Add(Me.lblSlotStatus)
        Me.grbSlotInfo.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbSlotInfo.Location = New System.Drawing.Point(NumOfRowsT1, 0)
        Me.grbSlotInfo.Name = "grbSlotInfo"
        Me.grbSlotInfo.Size = New System.Drawing.Size(544, 200)
        Me.grbSlotInfo.TabIndex = 1
        Me.grbSlotInfo.TabStop = False
        Me.grbSlotInfo.Text = "JIFport Info"
        Me.ClearXConnect.BackColor = System.Drawing.SystemColors.Window
        Me.ClearXConnect.Location = New System.Drawing.Point(14, 208)
        Me.ClearXConnect.Name = "ClearXConnect"
        Me.ClearXConnect.Size = New System.Drawing.Size(16, 21)
        Me.ClearXConnect.TabIndex = 595
        Me.ClearXConnect.UseVisualStyleBackColor = False
        Me.ClearXConnect.valrevexAllowCheckedWhenDisabled = False
        Me.ClearXConnect.valrevexDisableBackColor = False
        Me.ClearXConnect.valrevexDisableText = False
        Me.ClearXConnect.valrevexDpName = "ClearXConnect"
        Me.ClearXConnect.valrevexGrpIndex = 1
        Me.ClearXConnect.Visible = False
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(153, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(111, 15)
        Me.Label1.TabIndex = 594
        Me.Label1.Text = "Near End"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BerThreshold3.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold3.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold3.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold3.ItemHeight = 13
        Me.BerThreshold3.Location = New System.Drawing.Point(268, 75)
        Me.BerThreshold3.MaxDropDownItems = 20
        Me.BerThreshold3.Name = "BerThreshold3"
        Me.BerThreshold3.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold3.TabIndex = 26
        Me.BerThreshold3.Text = "-"
        Me.BerThreshold3.ValuesToDiscard = Nothing
        Me.BerThreshold3.ValuesToKeep = Nothing
        Me.BerThreshold3.valrevexDisableText = True
        Me.BerThreshold3.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold3.valrevexDpArrayIndex = 2
        Me.BerThreshold3.valrevexDpMax = 0
        Me.BerThreshold3.valrevexDpMin = 0
        Me.BerThreshold3.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold3.valrevexGrpIndex = 1
        Me.BerThreshold4.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold4.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold4.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold4.ItemHeight = 13
        Me.BerThreshold4.Location = New System.Drawing.Point(268, 96)
        Me.BerThreshold4.MaxDropDownItems = 20
        Me.BerThreshold4.Name = "BerThreshold4"
        Me.BerThreshold4.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold4.TabIndex = 36
        Me.BerThreshold4.Text = "-"
        Me.BerThreshold4.ValuesToDiscard = Nothing
        Me.BerThreshold4.ValuesToKeep = Nothing
        Me.BerThreshold4.valrevexDisableText = True
        Me.BerThreshold4.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold4.valrevexDpArrayIndex = 3
        Me.BerThreshold4.valrevexDpMax = 0
        Me.BerThreshold4.valrevexDpMin = 0
        Me.BerThreshold4.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold4.valrevexGrpIndex = 1
        Me.BerThreshold5.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold5.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold5.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold5.ItemHeight = 13
        Me.BerThreshold5.Location = New System.Drawing.Point(268, 117)
        Me.BerThreshold5.MaxDropDownItems = 20
        Me.BerThreshold5.Name = "BerThreshold5"
        Me.BerThreshold5.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold5.TabIndex = 46
        Me.BerThreshold5.Text = "-"
        Me.BerThreshold5.ValuesToDiscard = Nothing
        Me.BerThreshold5.ValuesToKeep = Nothing
        Me.BerThreshold5.valrevexDisableText = True
        Me.BerThreshold5.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold5.valrevexDpArrayIndex = 4
        Me.BerThreshold5.valrevexDpMax = 0
        Me.BerThreshold5.valrevexDpMin = 0
        Me.BerThreshold5.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold5.valrevexGrpIndex = 1
        Me.BerThreshold6.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold6.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold6.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold6.ItemHeight = 13
        Me.BerThreshold6.Location = New System.Drawing.Point(268, 138)
        Me.BerThreshold6.MaxDropDownItems = 20
        Me.BerThreshold6.Name = "BerThreshold6"
        Me.BerThreshold6.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold6.TabIndex = 56
        Me.BerThreshold6.Text = "-"
        Me.BerThreshold6.ValuesToDiscard = Nothing
        Me.BerThreshold6.ValuesToKeep = Nothing
        Me.BerThreshold6.valrevexDisableText = True
        Me.BerThreshold6.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold6.valrevexDpArrayIndex = 5
        Me.BerThreshold6.valrevexDpMax = 0
        Me.BerThreshold6.valrevexDpMin = 0
        Me.BerThreshold6.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold6.valrevexGrpIndex = 1
        Me.BerThreshold7.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold7.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold7.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold7.ItemHeight = 13
        Me.BerThreshold7.Location = New System.Drawing.Point(268, 159)
        Me.BerThreshold7.MaxDropDownItems = 20
        Me.BerThreshold7.Name = "BerThreshold7"
        Me.BerThreshold7.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold7.TabIndex = 66
        Me.BerThreshold7.Text = "-"
        Me.BerThreshold7.ValuesToDiscard = Nothing
        Me.BerThreshold7.ValuesToKeep = Nothing
        Me.BerThreshold7.valrevexDisableText = True
        Me.BerThreshold7.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold7.valrevexDpArrayIndex = 6
        Me.BerThreshold7.valrevexDpMax = 0
        Me.BerThreshold7.valrevexDpMin = 0
        Me.BerThreshold7.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold7.valrevexGrpIndex = 1
        Me.BerThreshold2.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold2.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold2.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold2.ItemHeight = 13
        Me.BerThreshold2.Location = New System.Drawing.Point(268, 54)
        Me.BerThreshold2.MaxDropDownItems = 20
        Me.BerThreshold2.Name = "BerThreshold2"
        Me.BerThreshold2.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold2.TabIndex = 16
        Me.BerThreshold2.Text = "-"
        Me.BerThreshold2.ValuesToDiscard = Nothing
        Me.BerThreshold2.ValuesToKeep = Nothing
        Me.BerThreshold2.valrevexDisableText = True
        Me.BerThreshold2.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold2.valrevexDpArrayIndex = 1
        Me.BerThreshold2.valrevexDpMax = 0
        Me.BerThreshold2.valrevexDpMin = 0
        Me.BerThreshold2.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold2.valrevexGrpIndex = 1
        Me.BerThreshold1.BackColor = System.Drawing.SystemColors.Control
        Me.BerThreshold1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.BerThreshold1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BerThreshold1.ForeColor = System.Drawing.Color.Black
        Me.BerThreshold1.FormatToType = valrevexComboBox.FormatType.None
        Me.BerThreshold1.ItemHeight = 13
        Me.BerThreshold1.Location = New System.Drawing.Point(268, 33)
        Me.BerThreshold1.MaxDropDownItems = 20
        Me.BerThreshold1.Name = "BerThreshold1"
        Me.BerThreshold1.Size = New System.Drawing.Size(72, 21)
        Me.BerThreshold1.TabIndex = 6
        Me.BerThreshold1.Text = "-"
        Me.BerThreshold1.ValuesToDiscard = Nothing
        Me.BerThreshold1.ValuesToKeep = Nothing
        Me.BerThreshold1.valrevexDisableText = True
        Me.BerThreshold1.valrevexDpAdditionalValue = Nothing
        Me.BerThreshold1.valrevexDpMax = 0
        Me.BerThreshold1.valrevexDpMin = 0
        Me.BerThreshold1.valrevexDpName = "SlotBerAlarm"
        Me.BerThreshold1.valrevexGrpIndex = 1
        Me.Label136.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label136.Location = New System.Drawing.Point(345, 8)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(111, 15)
        Me.Label136.TabIndex = 582
        Me.Label136.Text = "Far End"
        Me.Label136.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.XmtTestByte3.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte3.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte3.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte3.ItemHeight = 13
        Me.XmtTestByte3.Location = New System.Drawing.Point(461, 75)
        Me.XmtTestByte3.MaxDropDownItems = 20
        Me.XmtTestByte3.Name = "XmtTestByte3"
        Me.XmtTestByte3.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte3.TabIndex = 29
        Me.XmtTestByte3.Text = "-"
        Me.XmtTestByte3.ValuesToDiscard = Nothing
        Me.XmtTestByte3.ValuesToKeep = Nothing
        Me.XmtTestByte3.valrevexDisableText = True
        Me.XmtTestByte3.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte3.valrevexDpArrayIndex = 2
        Me.XmtTestByte3.valrevexDpMax = 0
        Me.XmtTestByte3.valrevexDpMin = 0
        Me.XmtTestByte3.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte3.valrevexGrpIndex = 1
        Me.XmtTestByte4.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte4.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte4.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte4.ItemHeight = 13
        Me.XmtTestByte4.Location = New System.Drawing.Point(461, 96)
        Me.XmtTestByte4.MaxDropDownItems = 20
        Me.XmtTestByte4.Name = "XmtTestByte4"
        Me.XmtTestByte4.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte4.TabIndex = 39
        Me.XmtTestByte4.Text = "-"
        Me.XmtTestByte4.ValuesToDiscard = Nothing
        Me.XmtTestByte4.ValuesToKeep = Nothing
        Me.XmtTestByte4.valrevexDisableText = True
        Me.XmtTestByte4.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte4.valrevexDpArrayIndex = 3
        Me.XmtTestByte4.valrevexDpMax = 0
        Me.XmtTestByte4.valrevexDpMin = 0
        Me.XmtTestByte4.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte4.valrevexGrpIndex = 1
        Me.XmtTestByte5.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte5.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte5.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte5.ItemHeight = 13
        Me.XmtTestByte5.Location = New System.Drawing.Point(461, 117)
        Me.XmtTestByte5.MaxDropDownItems = 20
        Me.XmtTestByte5.Name = "XmtTestByte5"
        Me.XmtTestByte5.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte5.TabIndex = 49
        Me.XmtTestByte5.Text = "-"
        Me.XmtTestByte5.ValuesToDiscard = Nothing
        Me.XmtTestByte5.ValuesToKeep = Nothing
        Me.XmtTestByte5.valrevexDisableText = True
        Me.XmtTestByte5.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte5.valrevexDpArrayIndex = 4
        Me.XmtTestByte5.valrevexDpMax = 0
        Me.XmtTestByte5.valrevexDpMin = 0
        Me.XmtTestByte5.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte5.valrevexGrpIndex = 1
        Me.XmtTestByte6.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte6.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte6.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte6.ItemHeight = 13
        Me.XmtTestByte6.Location = New System.Drawing.Point(461, 138)
        Me.XmtTestByte6.MaxDropDownItems = 20
        Me.XmtTestByte6.Name = "XmtTestByte6"
        Me.XmtTestByte6.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte6.TabIndex = 59
        Me.XmtTestByte6.Text = "-"
        Me.XmtTestByte6.ValuesToDiscard = Nothing
        Me.XmtTestByte6.ValuesToKeep = Nothing
        Me.XmtTestByte6.valrevexDisableText = True
        Me.XmtTestByte6.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte6.valrevexDpArrayIndex = 5
        Me.XmtTestByte6.valrevexDpMax = 0
        Me.XmtTestByte6.valrevexDpMin = 0
        Me.XmtTestByte6.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte6.valrevexGrpIndex = 1
        Me.XmtTestByte7.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte7.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte7.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte7.ItemHeight = 13
        Me.XmtTestByte7.Location = New System.Drawing.Point(461, 159)
        Me.XmtTestByte7.MaxDropDownItems = 20
        Me.XmtTestByte7.Name = "XmtTestByte7"
        Me.XmtTestByte7.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte7.TabIndex = 69
        Me.XmtTestByte7.Text = "-"
        Me.XmtTestByte7.ValuesToDiscard = Nothing
        Me.XmtTestByte7.ValuesToKeep = Nothing
        Me.XmtTestByte7.valrevexDisableText = True
        Me.XmtTestByte7.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte7.valrevexDpArrayIndex = 6
        Me.XmtTestByte7.valrevexDpMax = 0
        Me.XmtTestByte7.valrevexDpMin = 0
        Me.XmtTestByte7.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte7.valrevexGrpIndex = 1
        Me.XmtTestByte2.BackColor = System.Drawing.SystemColors.Control
        Me.XmtTestByte2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.XmtTestByte2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XmtTestByte2.ForeColor = System.Drawing.Color.Black
        Me.XmtTestByte2.FormatToType = valrevexComboBox.FormatType.None
        Me.XmtTestByte2.ItemHeight = 13
        Me.XmtTestByte2.Location = New System.Drawing.Point(461, 54)
        Me.XmtTestByte2.MaxDropDownItems = 20
        Me.XmtTestByte2.Name = "XmtTestByte2"
        Me.XmtTestByte2.Size = New System.Drawing.Size(45, 21)
        Me.XmtTestByte2.TabIndex = 19
        Me.XmtTestByte2.Text = "-"
        Me.XmtTestByte2.ValuesToDiscard = Nothing
        Me.XmtTestByte2.ValuesToKeep = Nothing
        Me.XmtTestByte2.valrevexDisableText = True
        Me.XmtTestByte2.valrevexDpAdditionalValue = Nothing
        Me.XmtTestByte2.valrevexDpArrayIndex = 1
        Me.XmtTestByte2.valrevexDpMax = 0
        Me.XmtTestByte2.valrevexDpMin = 0
        Me.XmtTestByte2.valrevexDpName = "SlotXmtTByte"
        Me.XmtTestByte2.valrevexGrpIndex = 1
        Me.Label134.Font = New System.Drawing.Font("Tahoma", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub


#End Region

End Class
