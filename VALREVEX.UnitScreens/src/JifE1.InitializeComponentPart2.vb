Imports ValrevexControls.valrevexHeader
Imports VALREVEXDefs
Imports ValrevexControls.valrevexLabel
Imports ValrevexControls.valrevexComboBox
Imports ValrevexControls.valrevexButton
Imports ValrevexControls.valrevexListBoxEx
Imports System.Windows.Forms
Imports ValrevexControls
Imports ValrevexControls.valrevexCheckBox


Partial Public Class JifE1
    Inherits UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Me.StatusQ.Location = New System.Drawing.Point(356, 25)
        Me.StatusQ.Name = "StatusQ"
        Me.StatusQ.Size = New System.Drawing.Size(94, 21)
        Me.StatusQ.TabIndex = 606
        Me.StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusR
        '
        Me.StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.StatusR.Location = New System.Drawing.Point(235, 25)
        Me.StatusR.Name = "StatusR"
        Me.StatusR.Size = New System.Drawing.Size(94, 21)
        Me.StatusR.TabIndex = 605
        Me.StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusS
        '
        Me.StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.StatusS.Location = New System.Drawing.Point(114, 25)
        Me.StatusS.Name = "StatusS"
        Me.StatusS.Size = New System.Drawing.Size(94, 21)
        Me.StatusS.TabIndex = 604
        Me.StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSoy
        '
        Me.lblSoy.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSoy.Location = New System.Drawing.Point(6, 130)
        Me.lblSoy.Name = "lblSoy"
        Me.lblSoy.Size = New System.Drawing.Size(90, 21)
        Me.lblSoy.TabIndex = 341
        Me.lblSoy.Text = "Switch on RDI"
        Me.lblSoy.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblSoy.valrevexDpName = "E1SOY"
        Me.lblSoy.valrevexGrpIndex = 1
        '
        'lblForce
        '
        Me.lblForce.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblForce.Location = New System.Drawing.Point(6, 151)
        Me.lblForce.Name = "lblForce"
        Me.lblForce.Size = New System.Drawing.Size(90, 21)
        Me.lblForce.TabIndex = 320
        Me.lblForce.Text = "Force Off-line"
        Me.lblForce.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblForce.valrevexDpName = "E1Force"
        Me.lblForce.valrevexGrpIndex = 1
        '
        'OutputQ
        '
        Me.OutputQ.BackColor = System.Drawing.SystemColors.Control
        Me.OutputQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputQ.ForeColor = System.Drawing.Color.Black
        Me.OutputQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputQ.Location = New System.Drawing.Point(356, 46)
        Me.OutputQ.Name = "OutputQ"
        Me.OutputQ.Size = New System.Drawing.Size(94, 21)
        Me.OutputQ.TabIndex = 305
        Me.OutputQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputQ.valrevexDisableBackColor = False
        Me.OutputQ.valrevexDisableText = False
        Me.OutputQ.valrevexDpArrayIndex = 2
        Me.OutputQ.valrevexDpName = "E1Online"
        Me.OutputQ.valrevexGrpIndex = 1
        '
        'lblJvtQ
        '
        Me.lblJvtQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtQ.Location = New System.Drawing.Point(356, 11)
        Me.lblJvtQ.Name = "lblJvtQ"
        Me.lblJvtQ.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtQ.TabIndex = 300
        Me.lblJvtQ.Text = "E1-Q"
        Me.lblJvtQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OutputR
        '
        Me.OutputR.BackColor = System.Drawing.SystemColors.Control
        Me.OutputR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputR.ForeColor = System.Drawing.Color.Black
        Me.OutputR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputR.Location = New System.Drawing.Point(235, 46)
        Me.OutputR.Name = "OutputR"
        Me.OutputR.Size = New System.Drawing.Size(94, 21)
        Me.OutputR.TabIndex = 289
        Me.OutputR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputR.valrevexDisableBackColor = False
        Me.OutputR.valrevexDisableText = False
        Me.OutputR.valrevexDpArrayIndex = 1
        Me.OutputR.valrevexDpName = "E1Online"
        Me.OutputR.valrevexGrpIndex = 1
        '
        'lblJvtR
        '
        Me.lblJvtR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtR.Location = New System.Drawing.Point(235, 11)
        Me.lblJvtR.Name = "lblJvtR"
        Me.lblJvtR.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtR.TabIndex = 284
        Me.lblJvtR.Text = "E1-R"
        Me.lblJvtR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblJvtSlot
        '
        Me.lblJvtSlot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblJvtSlot.Location = New System.Drawing.Point(6, 88)
        Me.lblJvtSlot.Name = "lblJvtSlot"
        Me.lblJvtSlot.Size = New System.Drawing.Size(90, 21)
        Me.lblJvtSlot.TabIndex = 273
        Me.lblJvtSlot.Text = "JIFport Slots"
        Me.lblJvtSlot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblJvtSlot.valrevexDpName = "E1Selected"
        Me.lblJvtSlot.valrevexGrpIndex = 1
        '
        'OutputS
        '
        Me.OutputS.BackColor = System.Drawing.SystemColors.Control
        Me.OutputS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OutputS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OutputS.ForeColor = System.Drawing.Color.Black
        Me.OutputS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.OutputS.Location = New System.Drawing.Point(114, 46)
        Me.OutputS.Name = "OutputS"
        Me.OutputS.Size = New System.Drawing.Size(94, 21)
        Me.OutputS.TabIndex = 262
        Me.OutputS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.OutputS.valrevexDisableBackColor = False
        Me.OutputS.valrevexDisableText = False
        Me.OutputS.valrevexDpName = "E1Online"
        Me.OutputS.valrevexGrpIndex = 1
        '
        'lblThreshold
        '
        Me.lblThreshold.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblThreshold.Location = New System.Drawing.Point(6, 172)
        Me.lblThreshold.Name = "lblThreshold"
        Me.lblThreshold.Size = New System.Drawing.Size(90, 21)
        Me.lblThreshold.TabIndex = 254
        Me.lblThreshold.Text = "BER Alarm @"
        Me.lblThreshold.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblThreshold.valrevexDpName = "Bip2Threshold"
        Me.lblThreshold.valrevexGrpIndex = 1
        '
        'lblStatus
        '
        Me.lblStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblStatus.Location = New System.Drawing.Point(6, 25)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(90, 21)
        Me.lblStatus.TabIndex = 252
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblStatus.valrevexDpName = "JvtStatus"
        Me.lblStatus.valrevexGrpIndex = 1
        '
        'lblOutput
        '
        Me.lblOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOutput.Location = New System.Drawing.Point(6, 46)
        Me.lblOutput.Name = "lblOutput"
        Me.lblOutput.Size = New System.Drawing.Size(90, 21)
        Me.lblOutput.TabIndex = 251
        Me.lblOutput.Text = "Output"
        Me.lblOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOutput.valrevexDpName = "E1Online"
        Me.lblOutput.valrevexGrpIndex = 1
        '
        'lblJvtS
        '
        Me.lblJvtS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblJvtS.Location = New System.Drawing.Point(114, 11)
        Me.lblJvtS.Name = "lblJvtS"
        Me.lblJvtS.Size = New System.Drawing.Size(94, 13)
        Me.lblJvtS.TabIndex = 249
        Me.lblJvtS.Text = "E1-S"
        Me.lblJvtS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblPriority
        '
        Me.lblPriority.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPriority.Location = New System.Drawing.Point(6, 109)
        Me.lblPriority.Name = "lblPriority"
        Me.lblPriority.Size = New System.Drawing.Size(90, 21)
        Me.lblPriority.TabIndex = 248
        Me.lblPriority.Text = "Priority"
        Me.lblPriority.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPriority.valrevexDpName = "E1Priority"
        Me.lblPriority.valrevexGrpIndex = 1
        '
        'SoyS
        '
        Me.SoyS.BackColor = System.Drawing.SystemColors.Window
        Me.SoyS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyS.ForeColor = System.Drawing.Color.Black
        Me.SoyS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyS.ItemHeight = 13
        Me.SoyS.Location = New System.Drawing.Point(114, 130)
        Me.SoyS.MaxDropDownItems = 15
        Me.SoyS.Name = "SoyS"
        Me.SoyS.Size = New System.Drawing.Size(94, 21)
        Me.SoyS.TabIndex = 342
        Me.SoyS.valrevexDisableText = False
        Me.SoyS.valrevexDpAdditionalValue = ""
        Me.SoyS.valrevexDpMax = 0
        Me.SoyS.valrevexDpMin = 0
        Me.SoyS.valrevexDpName = "E1SOY"
        Me.SoyS.valrevexGrpIndex = 1
        '
        'SoyR
        '
        Me.SoyR.BackColor = System.Drawing.SystemColors.Window
        Me.SoyR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyR.ForeColor = System.Drawing.Color.Black
        Me.SoyR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyR.ItemHeight = 13
        Me.SoyR.Location = New System.Drawing.Point(235, 130)
        Me.SoyR.MaxDropDownItems = 15
        Me.SoyR.Name = "SoyR"
        Me.SoyR.Size = New System.Drawing.Size(94, 21)
        Me.SoyR.TabIndex = 343
        Me.SoyR.valrevexDisableText = False
        Me.SoyR.valrevexDpAdditionalValue = ""
        Me.SoyR.valrevexDpArrayIndex = 1
        Me.SoyR.valrevexDpMax = 0
        Me.SoyR.valrevexDpMin = 0
        Me.SoyR.valrevexDpName = "E1SOY"
        Me.SoyR.valrevexGrpIndex = 1
        '
        'SoyQ
        '
        Me.SoyQ.BackColor = System.Drawing.SystemColors.Window
        Me.SoyQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SoyQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SoyQ.ForeColor = System.Drawing.Color.Black
        Me.SoyQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.SoyQ.ItemHeight = 13
        Me.SoyQ.Location = New System.Drawing.Point(356, 130)
        Me.SoyQ.MaxDropDownItems = 15
        Me.SoyQ.Name = "SoyQ"
        Me.SoyQ.Size = New System.Drawing.Size(94, 21)
        Me.SoyQ.TabIndex = 344
        Me.SoyQ.valrevexDisableText = False
        Me.SoyQ.valrevexDpAdditionalValue = ""
        Me.SoyQ.valrevexDpArrayIndex = 2
        Me.SoyQ.valrevexDpMax = 0
        Me.SoyQ.valrevexDpMin = 0
        Me.SoyQ.valrevexDpName = "E1SOY"
        Me.SoyQ.valrevexGrpIndex = 1
        '
        'ForceQ
        '
        Me.ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceQ.ForeColor = System.Drawing.Color.Black
        Me.ForceQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceQ.ItemHeight = 13
        Me.ForceQ.Location = New System.Drawing.Point(356, 151)
        Me.ForceQ.MaxDropDownItems = 15
        Me.ForceQ.Name = "ForceQ"
        Me.ForceQ.Size = New System.Drawing.Size(94, 21)
        Me.ForceQ.TabIndex = 319
        Me.ForceQ.valrevexDisableText = False
        Me.ForceQ.valrevexDpAdditionalValue = "-"
        Me.ForceQ.valrevexDpArrayIndex = 2
        Me.ForceQ.valrevexDpMax = 0
        Me.ForceQ.valrevexDpMin = 0
        Me.ForceQ.valrevexDpName = "E1Force"
        Me.ForceQ.valrevexGrpIndex = 1
        '
        'ForceR
        '
        Me.ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceR.ForeColor = System.Drawing.Color.Black
        Me.ForceR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceR.ItemHeight = 13
        Me.ForceR.Location = New System.Drawing.Point(235, 151)
        Me.ForceR.MaxDropDownItems = 15
        Me.ForceR.Name = "ForceR"
        Me.ForceR.Size = New System.Drawing.Size(94, 21)
        Me.ForceR.TabIndex = 318
        Me.ForceR.valrevexDisableText = False
        Me.ForceR.valrevexDpAdditionalValue = "-"
        Me.ForceR.valrevexDpArrayIndex = 1
        Me.ForceR.valrevexDpMax = 0
        Me.ForceR.valrevexDpMin = 0
        Me.ForceR.valrevexDpName = "E1Force"
        Me.ForceR.valrevexGrpIndex = 1
        '
        'ForceS
        '
        Me.ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ForceS.ForeColor = System.Drawing.Color.Black
        Me.ForceS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ForceS.ItemHeight = 13
        Me.ForceS.Location = New System.Drawing.Point(114, 151)
        Me.ForceS.MaxDropDownItems = 15
        Me.ForceS.Name = "ForceS"
        Me.ForceS.Size = New System.Drawing.Size(94, 21)
        Me.ForceS.TabIndex = 317
        Me.ForceS.valrevexDisableText = False
        Me.ForceS.valrevexDpAdditionalValue = "-"
        Me.ForceS.valrevexDpMax = 0
        Me.ForceS.valrevexDpMin = 0
        Me.ForceS.valrevexDpName = "E1Force"
        Me.ForceS.valrevexGrpIndex = 1
        '
        'ThreshQ
        '
        Me.ThreshQ.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshQ.ForeColor = System.Drawing.Color.Black
        Me.ThreshQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ThreshQ.ItemHeight = 13
        Me.ThreshQ.Location = New System.Drawing.Point(356, 172)
        Me.ThreshQ.MaxDropDownItems = 15
        Me.ThreshQ.Name = "ThreshQ"
        Me.ThreshQ.Size = New System.Drawing.Size(94, 21)
        Me.ThreshQ.TabIndex = 309
        Me.ThreshQ.valrevexDisableText = False
        Me.ThreshQ.valrevexDpAdditionalValue = "-"
        Me.ThreshQ.valrevexDpMax = 0
        Me.ThreshQ.valrevexDpMin = 0
        Me.ThreshQ.valrevexDpName = "Bip2Threshold"
        Me.ThreshQ.valrevexGrpIndex = 1
        '
        'ThreshR
        '
        Me.ThreshR.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshR.ForeColor = System.Drawing.Color.Black
        Me.ThreshR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ThreshR.ItemHeight = 13
        Me.ThreshR.Location = New System.Drawing.Point(235, 172)
        Me.ThreshR.MaxDropDownItems = 15
        Me.ThreshR.Name = "ThreshR"
        Me.ThreshR.Size = New System.Drawing.Size(94, 21)
        Me.ThreshR.TabIndex = 293
        Me.ThreshR.valrevexDisableText = False
        Me.ThreshR.valrevexDpAdditionalValue = "-"
        Me.ThreshR.valrevexDpMax = 0
        Me.ThreshR.valrevexDpMin = 0
        Me.ThreshR.valrevexDpName = "Bip2Threshold"
        Me.ThreshR.valrevexGrpIndex = 1
        '
        'ThreshS
        '
        Me.ThreshS.BackColor = System.Drawing.SystemColors.Window
        Me.ThreshS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ThreshS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ThreshS.ForeColor = System.Drawing.Color.Black
        Me.ThreshS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.ThreshS.ItemHeight = 13
        Me.ThreshS.Location = New System.Drawing.Point(114, 172)
        Me.ThreshS.MaxDropDownItems = 15
        Me.ThreshS.Name = "ThreshS"
        Me.ThreshS.Size = New System.Drawing.Size(94, 21)
        Me.ThreshS.TabIndex = 266
        Me.ThreshS.valrevexDisableText = False
        Me.ThreshS.valrevexDpAdditionalValue = "-"
        Me.ThreshS.valrevexDpMax = 0
        Me.ThreshS.valrevexDpMin = 0
        Me.ThreshS.valrevexDpName = "Bip2Threshold"
        Me.ThreshS.valrevexGrpIndex = 1
        '
        'PriorityQ
        '
        Me.PriorityQ.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityQ.ForeColor = System.Drawing.Color.Black
        Me.PriorityQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityQ.ItemHeight = 13
        Me.PriorityQ.Location = New System.Drawing.Point(356, 109)
        Me.PriorityQ.MaxDropDownItems = 15
        Me.PriorityQ.Name = "PriorityQ"
        Me.PriorityQ.Size = New System.Drawing.Size(94, 21)
        Me.PriorityQ.TabIndex = 301
        Me.PriorityQ.valrevexDisableText = False
        Me.PriorityQ.valrevexDpAdditionalValue = ""
        Me.PriorityQ.valrevexDpArrayIndex = 2
        Me.PriorityQ.valrevexDpMax = 0
        Me.PriorityQ.valrevexDpMin = 0
        Me.PriorityQ.valrevexDpName = "E1Priority"
        Me.PriorityQ.valrevexGrpIndex = 1
        '
        'PriorityR
        '
        Me.PriorityR.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityR.ForeColor = System.Drawing.Color.Black
        Me.PriorityR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityR.ItemHeight = 13
        Me.PriorityR.Location = New System.Drawing.Point(235, 109)
        Me.PriorityR.MaxDropDownItems = 15
        Me.PriorityR.Name = "PriorityR"
        Me.PriorityR.Size = New System.Drawing.Size(94, 21)
        Me.PriorityR.TabIndex = 285
        Me.PriorityR.valrevexDisableText = False
        Me.PriorityR.valrevexDpAdditionalValue = ""
        Me.PriorityR.valrevexDpArrayIndex = 1
        Me.PriorityR.valrevexDpMax = 0
        Me.PriorityR.valrevexDpMin = 0
        Me.PriorityR.valrevexDpName = "E1Priority"
        Me.PriorityR.valrevexGrpIndex = 1
        '
        'PriorityS
        '
        Me.PriorityS.BackColor = System.Drawing.SystemColors.Window
        Me.PriorityS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PriorityS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PriorityS.ForeColor = System.Drawing.Color.Black
        Me.PriorityS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.PriorityS.ItemHeight = 13
        Me.PriorityS.Location = New System.Drawing.Point(114, 109)
        Me.PriorityS.MaxDropDownItems = 15
        Me.PriorityS.Name = "PriorityS"
        Me.PriorityS.Size = New System.Drawing.Size(94, 21)
        Me.PriorityS.TabIndex = 257
        Me.PriorityS.valrevexDisableText = False
        Me.PriorityS.valrevexDpAdditionalValue = ""
        Me.PriorityS.valrevexDpMax = 0
        Me.PriorityS.valrevexDpMin = 0
        Me.PriorityS.valrevexDpName = "E1Priority"
        Me.PriorityS.valrevexGrpIndex = 1
        '
        'TabE1Status
        '
        Me.TabE1Status.Controls.Add(Me.E1Tests)
        Me.TabE1Status.Controls.Add(Me.E1Monitor)
        Me.TabE1Status.Controls.Add(Me.E1Fofs)
        Me.TabE1Status.Controls.Add(Me.grbE1)
        Me.TabE1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabE1Status.Location = New System.Drawing.Point(4, 23)
        Me.TabE1Status.Name = "TabE1Status"
        Me.TabE1Status.Size = New System.Drawing.Size(493, 369)
        Me.TabE1Status.TabIndex = 2
        Me.TabE1Status.Text = "E1"
        Me.TabE1Status.ToolTipText = "E1 Circuit Information"
        Me.TabE1Status.Visible = False
        '
        'E1Tests
        '
        Me.E1Tests.Controls.Add(Me.lblE1Force)
        Me.E1Tests.Controls.Add(Me.E1ForceQ)
        Me.E1Tests.Controls.Add(Me.E1ForceR)
        Me.E1Tests.Controls.Add(Me.E1ForceS)
        Me.E1Tests.Controls.Add(Me.OpModeQ)
        Me.E1Tests.Controls.Add(Me.OpModeR)
        Me.E1Tests.Controls.Add(Me.OpModeS)
        Me.E1Tests.Controls.Add(Me.lblOpMode)
        Me.E1Tests.Controls.Add(Me.Label4)
        Me.E1Tests.Controls.Add(Me.Label5)
        Me.E1Tests.Controls.Add(Me.Label6)
        Me.E1Tests.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.E1Tests.Location = New System.Drawing.Point(1, 64)
        Me.E1Tests.Name = "E1Tests"
        Me.E1Tests.Size = New System.Drawing.Size(474, 72)
        Me.E1Tests.TabIndex = 290
        Me.E1Tests.TabStop = False
        Me.E1Tests.Text = "E1 Tests"
        '
        'lblE1Force
        '
        Me.lblE1Force.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1Force.Location = New System.Drawing.Point(8, 48)
        Me.lblE1Force.Name = "lblE1Force"
        Me.lblE1Force.Size = New System.Drawing.Size(106, 18)
        Me.lblE1Force.TabIndex = 284
        Me.lblE1Force.Text = "Force AIS"
        Me.lblE1Force.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1Force.valrevexDpName = "ForceAis"
        Me.lblE1Force.valrevexGrpIndex = 1
        '
        'E1ForceQ
        '
        Me.E1ForceQ.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceQ.ForeColor = System.Drawing.Color.Black
        Me.E1ForceQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.E1ForceQ.ItemHeight = 13
        Me.E1ForceQ.Location = New System.Drawing.Point(363, 46)
        Me.E1ForceQ.MaxDropDownItems = 15
        Me.E1ForceQ.Name = "E1ForceQ"
        Me.E1ForceQ.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceQ.TabIndex = 287
        Me.E1ForceQ.valrevexDisableText = False
        Me.E1ForceQ.valrevexDpAdditionalValue = ""
        Me.E1ForceQ.valrevexDpMax = 0
        Me.E1ForceQ.valrevexDpMin = 0
        Me.E1ForceQ.valrevexDpName = "ForceAisQ"
        Me.E1ForceQ.valrevexGrpIndex = 1
        '
        'E1ForceR
        '
        Me.E1ForceR.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceR.ForeColor = System.Drawing.Color.Black
        Me.E1ForceR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.E1ForceR.ItemHeight = 13
        Me.E1ForceR.Location = New System.Drawing.Point(242, 46)
        Me.E1ForceR.MaxDropDownItems = 15
        Me.E1ForceR.Name = "E1ForceR"
        Me.E1ForceR.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceR.TabIndex = 286
        Me.E1ForceR.valrevexDisableText = False
        Me.E1ForceR.valrevexDpAdditionalValue = ""
        Me.E1ForceR.valrevexDpMax = 0
        Me.E1ForceR.valrevexDpMin = 0
        Me.E1ForceR.valrevexDpName = "ForceAisR"
        Me.E1ForceR.valrevexGrpIndex = 1
        '
        'E1ForceS
        '
        Me.E1ForceS.BackColor = System.Drawing.SystemColors.Window
        Me.E1ForceS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1ForceS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1ForceS.ForeColor = System.Drawing.Color.Black
        Me.E1ForceS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.E1ForceS.ItemHeight = 13
        Me.E1ForceS.Location = New System.Drawing.Point(121, 46)
        Me.E1ForceS.MaxDropDownItems = 15
        Me.E1ForceS.Name = "E1ForceS"
        Me.E1ForceS.Size = New System.Drawing.Size(90, 21)
        Me.E1ForceS.TabIndex = 285
        Me.E1ForceS.valrevexDisableText = False
        Me.E1ForceS.valrevexDpAdditionalValue = ""
        Me.E1ForceS.valrevexDpMax = 0
        Me.E1ForceS.valrevexDpMin = 0
        Me.E1ForceS.valrevexDpName = "ForceAisS"
        Me.E1ForceS.valrevexGrpIndex = 1
        '
        'OpModeQ
        '
        Me.OpModeQ.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeQ.ForeColor = System.Drawing.Color.Black
        Me.OpModeQ.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeQ.ItemHeight = 13
        Me.OpModeQ.Location = New System.Drawing.Point(363, 25)
        Me.OpModeQ.MaxDropDownItems = 15
        Me.OpModeQ.Name = "OpModeQ"
        Me.OpModeQ.Size = New System.Drawing.Size(90, 21)
        Me.OpModeQ.TabIndex = 283
        Me.OpModeQ.valrevexDisableText = False
        Me.OpModeQ.valrevexDpAdditionalValue = ""
        Me.OpModeQ.valrevexDpArrayIndex = 2
        Me.OpModeQ.valrevexDpMax = 0
        Me.OpModeQ.valrevexDpMin = 0
        Me.OpModeQ.valrevexDpName = "E1Loopback"
        Me.OpModeQ.valrevexGrpIndex = 1
        '
        'OpModeR
        '
        Me.OpModeR.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeR.ForeColor = System.Drawing.Color.Black
        Me.OpModeR.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeR.ItemHeight = 13
        Me.OpModeR.Location = New System.Drawing.Point(242, 25)
        Me.OpModeR.MaxDropDownItems = 15
        Me.OpModeR.Name = "OpModeR"
        Me.OpModeR.Size = New System.Drawing.Size(90, 21)
        Me.OpModeR.TabIndex = 282
        Me.OpModeR.valrevexDisableText = False
        Me.OpModeR.valrevexDpAdditionalValue = ""
        Me.OpModeR.valrevexDpArrayIndex = 1
        Me.OpModeR.valrevexDpMax = 0
        Me.OpModeR.valrevexDpMin = 0
        Me.OpModeR.valrevexDpName = "E1Loopback"
        Me.OpModeR.valrevexGrpIndex = 1
        '
        'OpModeS
        '
        Me.OpModeS.BackColor = System.Drawing.SystemColors.Window
        Me.OpModeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.OpModeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpModeS.ForeColor = System.Drawing.Color.Black
        Me.OpModeS.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.OpModeS.ItemHeight = 13
        Me.OpModeS.Location = New System.Drawing.Point(121, 25)
        Me.OpModeS.MaxDropDownItems = 15
        Me.OpModeS.Name = "OpModeS"
        Me.OpModeS.Size = New System.Drawing.Size(90, 21)
        Me.OpModeS.TabIndex = 281
        Me.OpModeS.valrevexDisableText = False
        Me.OpModeS.valrevexDpAdditionalValue = ""
        Me.OpModeS.valrevexDpMax = 0
        Me.OpModeS.valrevexDpMin = 0
        Me.OpModeS.valrevexDpName = "E1Loopback"
        Me.OpModeS.valrevexGrpIndex = 1
        '
        'lblOpMode
        '
        Me.lblOpMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOpMode.Location = New System.Drawing.Point(8, 28)
        Me.lblOpMode.Name = "lblOpMode"
        Me.lblOpMode.Size = New System.Drawing.Size(106, 18)
        Me.lblOpMode.TabIndex = 280
        Me.lblOpMode.Text = "Loopback"
        Me.lblOpMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOpMode.valrevexDpName = "E1Loopback"
        Me.lblOpMode.valrevexGrpIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(363, 12)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 13)
        Me.Label4.TabIndex = 279
        Me.Label4.Text = "E1-Q"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.Location = New System.Drawing.Point(242, 12)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(90, 13)
        Me.Label5.TabIndex = 278
        Me.Label5.Text = "E1-R"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label6.Location = New System.Drawing.Point(121, 12)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(90, 13)
        Me.Label6.TabIndex = 277
        Me.Label6.Text = "E1-S"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E1Monitor
        '
        Me.E1Monitor.Controls.Add(Me.jsq)
        Me.E1Monitor.Controls.Add(Me.jsr)
        Me.E1Monitor.Controls.Add(Me.jss)
        Me.E1Monitor.Controls.Add(Me.ClrBpvQ)
        Me.E1Monitor.Controls.Add(Me.clrBpvR)
        Me.E1Monitor.Controls.Add(Me.clrBpvAll)
        Me.E1Monitor.Controls.Add(Me.clrBpvS)
        Me.E1Monitor.Controls.Add(Me.BpvQ)
        Me.E1Monitor.Controls.Add(Me.E1StatusQ)
        Me.E1Monitor.Controls.Add(Me.BpvR)
        Me.E1Monitor.Controls.Add(Me.BpvS)
        Me.E1Monitor.Controls.Add(Me.E1StatusR)
        Me.E1Monitor.Controls.Add(Me.E1StatusS)
        Me.E1Monitor.Controls.Add(Me.lblBpvCount)
        Me.E1Monitor.Controls.Add(Me.lblE1Status)
        Me.E1Monitor.Controls.Add(Me.lblE1AlmEnable)
        Me.E1Monitor.Controls.Add(Me.E1AlmEnableS)
        Me.E1Monitor.Controls.Add(Me.E1AlmEnableR)
        Me.E1Monitor.Controls.Add(Me.E1AlmEnableQ)
        Me.E1Monitor.Controls.Add(Me.Label10)
        Me.E1Monitor.Controls.Add(Me.Label11)
        Me.E1Monitor.Controls.Add(Me.Label12)
        Me.E1Monitor.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.E1Monitor.Location = New System.Drawing.Point(1, 141)
        Me.E1Monitor.Name = "E1Monitor"
        Me.E1Monitor.Size = New System.Drawing.Size(474, 140)
        Me.E1Monitor.TabIndex = 74
        Me.E1Monitor.TabStop = False
        Me.E1Monitor.Text = "E1 Input Monitor"
        '
        'jsq
        '
        Me.jsq.BackColor = System.Drawing.SystemColors.Window
        Me.jsq.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jsq.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsq.ForeColor = System.Drawing.Color.Black
        Me.jsq.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jsq.ItemHeight = 13
        Me.jsq.Location = New System.Drawing.Point(64, 104)
        Me.jsq.MaxDropDownItems = 15
        Me.jsq.Name = "jsq"
        Me.jsq.Size = New System.Drawing.Size(24, 21)
        Me.jsq.TabIndex = 666
        Me.jsq.valrevexDisableText = False
        Me.jsq.valrevexDpAdditionalValue = ""
        Me.jsq.valrevexDpArrayIndex = 2
        Me.jsq.valrevexDpMax = 7
        Me.jsq.valrevexDpMin = 1
        Me.jsq.valrevexDpName = "E1Selected"
        Me.jsq.valrevexGrpIndex = 1
        Me.jsq.Visible = False
        '
        'jsr
        '
        Me.jsr.BackColor = System.Drawing.SystemColors.Window
        Me.jsr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jsr.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jsr.ForeColor = System.Drawing.Color.Black
        Me.jsr.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jsr.ItemHeight = 13
        Me.jsr.Location = New System.Drawing.Point(40, 104)
        Me.jsr.MaxDropDownItems = 15
        Me.jsr.Name = "jsr"
        Me.jsr.Size = New System.Drawing.Size(24, 21)
        Me.jsr.TabIndex = 665
        Me.jsr.valrevexDisableText = False
        Me.jsr.valrevexDpAdditionalValue = ""
        Me.jsr.valrevexDpArrayIndex = 1
        Me.jsr.valrevexDpMax = 7
        Me.jsr.valrevexDpMin = 1
        Me.jsr.valrevexDpName = "E1Selected"
        Me.jsr.valrevexGrpIndex = 1
        Me.jsr.Visible = False
        '
        'jss
        '
        Me.jss.BackColor = System.Drawing.SystemColors.Window
        Me.jss.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.jss.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.jss.ForeColor = System.Drawing.Color.Black
        Me.jss.FormatToType = ValrevexControls.valrevexComboBox.FormatType.None
        Me.jss.ItemHeight = 13
        Me.jss.Location = New System.Drawing.Point(16, 104)
        Me.jss.MaxDropDownItems = 15
        Me.jss.Name = "jss"
        Me.jss.Size = New System.Drawing.Size(24, 21)
        Me.jss.TabIndex = 664
        Me.jss.valrevexDisableText = False
        Me.jss.valrevexDpAdditionalValue = ""
        Me.jss.valrevexDpMax = 7
        Me.jss.valrevexDpMin = 1
        Me.jss.valrevexDpName = "E1Selected"
        Me.jss.valrevexGrpIndex = 1
        Me.jss.Visible = False
        '
        'ClrBpvQ
        '
        Me.ClrBpvQ.Appearance = System.Windows.Forms.Appearance.Button
        Me.ClrBpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.ClrBpvQ.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.ClrBpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ClrBpvQ.ForeColor = System.Drawing.Color.Black
        Me.ClrBpvQ.Location = New System.Drawing.Point(363, 86)
        Me.ClrBpvQ.Name = "ClrBpvQ"
        Me.ClrBpvQ.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ClrBpvQ.Size = New System.Drawing.Size(90, 22)
        Me.ClrBpvQ.TabIndex = 305
        Me.ClrBpvQ.Text = "Clear BPV"
        Me.ClrBpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ClrBpvQ.valrevexDisableBackColor = False
        Me.ClrBpvQ.valrevexDisableText = False
        Me.ClrBpvQ.valrevexDpArrayIndex = 2
        Me.ClrBpvQ.valrevexDpName = "rstBpv"
        Me.ClrBpvQ.valrevexGrpIndex = 1
        '
        'clrBpvR
        '
        Me.clrBpvR.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvR.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvR.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvR.ForeColor = System.Drawing.Color.Black
        Me.clrBpvR.Location = New System.Drawing.Point(242, 86)
        Me.clrBpvR.Name = "clrBpvR"
        Me.clrBpvR.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvR.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvR.TabIndex = 304
        Me.clrBpvR.Text = "Clear BPV"
        Me.clrBpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvR.valrevexDisableBackColor = False
        Me.clrBpvR.valrevexDisableText = False
        Me.clrBpvR.valrevexDpArrayIndex = 1
        Me.clrBpvR.valrevexDpName = "rstBpv"
        Me.clrBpvR.valrevexGrpIndex = 1
        '
        'clrBpvAll
        '
        Me.clrBpvAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvAll.ForeColor = System.Drawing.Color.Black
        Me.clrBpvAll.Location = New System.Drawing.Point(220, 112)
        Me.clrBpvAll.Name = "clrBpvAll"
        Me.clrBpvAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvAll.Size = New System.Drawing.Size(134, 22)
        Me.clrBpvAll.TabIndex = 303
        Me.clrBpvAll.Text = "Clear All BPV Counts"
        Me.clrBpvAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvAll.valrevexDisableBackColor = False
        Me.clrBpvAll.valrevexDisableText = False
        Me.clrBpvAll.valrevexDpName = "rstBpvAll"
        Me.clrBpvAll.valrevexGrpIndex = 1
        '
        'clrBpvS
        '
        Me.clrBpvS.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrBpvS.BackColor = System.Drawing.SystemColors.Control
        Me.clrBpvS.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrBpvS.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrBpvS.ForeColor = System.Drawing.Color.Black
        Me.clrBpvS.Location = New System.Drawing.Point(121, 86)
        Me.clrBpvS.Name = "clrBpvS"
        Me.clrBpvS.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrBpvS.Size = New System.Drawing.Size(90, 22)
        Me.clrBpvS.TabIndex = 302
        Me.clrBpvS.Text = "Clear BPV"
        Me.clrBpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrBpvS.valrevexDisableBackColor = False
        Me.clrBpvS.valrevexDisableText = False
        Me.clrBpvS.valrevexDpName = "rstBpv"
        Me.clrBpvS.valrevexGrpIndex = 1
        '
        'BpvQ
        '
        Me.BpvQ.BackColor = System.Drawing.SystemColors.Control
        Me.BpvQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvQ.ForeColor = System.Drawing.Color.Black
        Me.BpvQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.BpvQ.Location = New System.Drawing.Point(362, 64)
        Me.BpvQ.Name = "BpvQ"
        Me.BpvQ.Size = New System.Drawing.Size(90, 18)
        Me.BpvQ.TabIndex = 298
        Me.BpvQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvQ.valrevexDisableBackColor = False
        Me.BpvQ.valrevexDisableText = False
        Me.BpvQ.valrevexDpArrayIndex = 2
        Me.BpvQ.valrevexDpName = "BpvCount"
        Me.BpvQ.valrevexGrpIndex = 1
        '
        'E1StatusQ
        '
        Me.E1StatusQ.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusQ.ForeColor = System.Drawing.Color.Black
        Me.E1StatusQ.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.E1StatusQ.Location = New System.Drawing.Point(362, 46)
        Me.E1StatusQ.Name = "E1StatusQ"
        Me.E1StatusQ.Size = New System.Drawing.Size(90, 18)
        Me.E1StatusQ.TabIndex = 297
        Me.E1StatusQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusQ.valrevexDisableBackColor = False
        Me.E1StatusQ.valrevexDisableText = False
        Me.E1StatusQ.valrevexDpName = "E1AlarmQ"
        Me.E1StatusQ.valrevexGrpIndex = 1
        '
        'BpvR
        '
        Me.BpvR.BackColor = System.Drawing.SystemColors.Control
        Me.BpvR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvR.ForeColor = System.Drawing.Color.Black
        Me.BpvR.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
        Me.BpvR.Location = New System.Drawing.Point(241, 64)
        Me.BpvR.Name = "BpvR"
        Me.BpvR.Size = New System.Drawing.Size(90, 18)
        Me.BpvR.TabIndex = 296
        Me.BpvR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvR.valrevexDisableBackColor = False
        Me.BpvR.valrevexDisableText = False
        Me.BpvR.valrevexDpArrayIndex = 1
        Me.BpvR.valrevexDpName = "BpvCount"
        Me.BpvR.valrevexGrpIndex = 1
        '
        'BpvS
        '
        Me.BpvS.BackColor = System.Drawing.SystemColors.Control
        Me.BpvS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.BpvS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BpvS.ForeColor = System.Drawing.Color.Black
        Me.BpvS.FormatToType = ValrevexControls.valrevexLabel.FormatType.None
    End Sub

End Class
