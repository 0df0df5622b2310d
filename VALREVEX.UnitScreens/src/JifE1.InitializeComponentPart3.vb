Partial Public Class JifE1
    Inherits UnitBaseControl

<System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart3()

        '
        'BpvS
        '
        Me.BpvS.Location = New System.Drawing.Point(121, 64)
        Me.BpvS.Name = "BpvS"
        Me.BpvS.Size = New System.Drawing.Size(90, 18)
        Me.BpvS.TabIndex = 294
        Me.BpvS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.BpvS.valrevexDisableBackColor = False
        Me.BpvS.valrevexDisableText = False
        Me.BpvS.valrevexDpName = "BpvCount"
        Me.BpvS.valrevexGrpIndex = CType(1, Short)
        '
        'E1StatusR
        '
        Me.E1StatusR.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusR.ForeColor = System.Drawing.Color.Black
        Me.E1StatusR.FormatToType = valrevexLabel.FormatType.Int
        Me.E1StatusR.Location = New System.Drawing.Point(241, 46)
        Me.E1StatusR.Name = "E1StatusR"
        Me.E1StatusR.Size = New System.Drawing.Size(90, 18)
        Me.E1StatusR.TabIndex = 295
        Me.E1StatusR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusR.valrevexDisableBackColor = False
        Me.E1StatusR.valrevexDisableText = False
        Me.E1StatusR.valrevexDpName = "E1AlarmR"
        Me.E1StatusR.valrevexGrpIndex = CType(1, Short)
        '
        'E1StatusS
        '
        Me.E1StatusS.BackColor = System.Drawing.SystemColors.Control
        Me.E1StatusS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.E1StatusS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1StatusS.ForeColor = System.Drawing.Color.Black
        Me.E1StatusS.FormatToType = valrevexLabel.FormatType.Int
        Me.E1StatusS.Location = New System.Drawing.Point(121, 46)
        Me.E1StatusS.Name = "E1StatusS"
        Me.E1StatusS.Size = New System.Drawing.Size(90, 18)
        Me.E1StatusS.TabIndex = 293
        Me.E1StatusS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E1StatusS.valrevexDisableBackColor = False
        Me.E1StatusS.valrevexDisableText = False
        Me.E1StatusS.valrevexDpName = "E1AlarmS"
        Me.E1StatusS.valrevexGrpIndex = CType(1, Short)
        '
        'lblBpvCount
        '
        Me.lblBpvCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblBpvCount.Location = New System.Drawing.Point(8, 64)
        Me.lblBpvCount.Name = "lblBpvCount"
        Me.lblBpvCount.Size = New System.Drawing.Size(106, 18)
        Me.lblBpvCount.TabIndex = 292
        Me.lblBpvCount.Text = "BPV (Err. Sec.)"
        Me.lblBpvCount.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblBpvCount.valrevexDpName = "BpvCount"
        Me.lblBpvCount.valrevexGrpIndex = CType(1, Short)
        '
        'lblE1Status
        '
        Me.lblE1Status.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1Status.Location = New System.Drawing.Point(8, 46)
        Me.lblE1Status.Name = "lblE1Status"
        Me.lblE1Status.Size = New System.Drawing.Size(106, 18)
        Me.lblE1Status.TabIndex = 291
        Me.lblE1Status.Text = "E1 Status"
        Me.lblE1Status.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1Status.valrevexDpName = "E1Alarm"
        Me.lblE1Status.valrevexGrpIndex = CType(1, Short)
        '
        'lblE1AlmEnable
        '
        Me.lblE1AlmEnable.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblE1AlmEnable.Location = New System.Drawing.Point(8, 28)
        Me.lblE1AlmEnable.Name = "lblE1AlmEnable"
        Me.lblE1AlmEnable.Size = New System.Drawing.Size(106, 18)
        Me.lblE1AlmEnable.TabIndex = 290
        Me.lblE1AlmEnable.Text = "Alarm on LOS/AIS"
        Me.lblE1AlmEnable.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblE1AlmEnable.valrevexDpName = "E1AlarmEnable"
        Me.lblE1AlmEnable.valrevexGrpIndex = CType(1, Short)
        '
        'E1AlmEnableS
        '
        Me.E1AlmEnableS.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableS.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableS.FormatToType = valrevexComboBox.FormatType.None
        Me.E1AlmEnableS.ItemHeight = 13
        Me.E1AlmEnableS.Location = New System.Drawing.Point(121, 25)
        Me.E1AlmEnableS.MaxDropDownItems = 15
        Me.E1AlmEnableS.Name = "E1AlmEnableS"
        Me.E1AlmEnableS.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableS.TabIndex = 299
        Me.E1AlmEnableS.valrevexDisableText = False
        Me.E1AlmEnableS.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableS.valrevexDpMax = 0
        Me.E1AlmEnableS.valrevexDpMin = 0
        Me.E1AlmEnableS.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableS.valrevexGrpIndex = CType(1, Short)
        '
        'E1AlmEnableR
        '
        Me.E1AlmEnableR.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableR.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableR.FormatToType = valrevexComboBox.FormatType.None
        Me.E1AlmEnableR.ItemHeight = 13
        Me.E1AlmEnableR.Location = New System.Drawing.Point(241, 25)
        Me.E1AlmEnableR.MaxDropDownItems = 15
        Me.E1AlmEnableR.Name = "E1AlmEnableR"
        Me.E1AlmEnableR.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableR.TabIndex = 300
        Me.E1AlmEnableR.valrevexDisableText = False
        Me.E1AlmEnableR.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableR.valrevexDpArrayIndex = CType(1, Byte)
        Me.E1AlmEnableR.valrevexDpMax = 0
        Me.E1AlmEnableR.valrevexDpMin = 0
        Me.E1AlmEnableR.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableR.valrevexGrpIndex = CType(1, Short)
        '
        'E1AlmEnableQ
        '
        Me.E1AlmEnableQ.BackColor = System.Drawing.SystemColors.Window
        Me.E1AlmEnableQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.E1AlmEnableQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E1AlmEnableQ.ForeColor = System.Drawing.Color.Black
        Me.E1AlmEnableQ.FormatToType = valrevexComboBox.FormatType.None
        Me.E1AlmEnableQ.ItemHeight = 13
        Me.E1AlmEnableQ.Location = New System.Drawing.Point(362, 25)
        Me.E1AlmEnableQ.MaxDropDownItems = 15
        Me.E1AlmEnableQ.Name = "E1AlmEnableQ"
        Me.E1AlmEnableQ.Size = New System.Drawing.Size(90, 21)
        Me.E1AlmEnableQ.TabIndex = 301
        Me.E1AlmEnableQ.valrevexDisableText = False
        Me.E1AlmEnableQ.valrevexDpAdditionalValue = ""
        Me.E1AlmEnableQ.valrevexDpArrayIndex = CType(2, Byte)
        Me.E1AlmEnableQ.valrevexDpMax = 0
        Me.E1AlmEnableQ.valrevexDpMin = 0
        Me.E1AlmEnableQ.valrevexDpName = "E1AlarmEnable"
        Me.E1AlmEnableQ.valrevexGrpIndex = CType(1, Short)
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(363, 12)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(90, 13)
        Me.Label10.TabIndex = 279
        Me.Label10.Text = "E1-Q"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.Location = New System.Drawing.Point(242, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(90, 13)
        Me.Label11.TabIndex = 278
        Me.Label11.Text = "E1-R"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(121, 12)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(90, 13)
        Me.Label12.TabIndex = 277
        Me.Label12.Text = "E1-S"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'E1Fofs
        '
        Me.E1Fofs.Controls.Add(Me.FarFofsQ)
        Me.E1Fofs.Controls.Add(Me.FarFofsR)
        Me.E1Fofs.Controls.Add(Me.FarFofsS)
        Me.E1Fofs.Controls.Add(Me.lblFarFoFs)
        Me.E1Fofs.Controls.Add(Me.FofsQ)
        Me.E1Fofs.Controls.Add(Me.FofsR)
        Me.E1Fofs.Controls.Add(Me.lblOfs)
        Me.E1Fofs.Controls.Add(Me.FofsS)
        Me.E1Fofs.Controls.Add(Me.Label7)
        Me.E1Fofs.Controls.Add(Me.Label8)
        Me.E1Fofs.Controls.Add(Me.Label9)
        Me.E1Fofs.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.E1Fofs.Location = New System.Drawing.Point(1, 286)
        Me.E1Fofs.Name = "E1Fofs"
        Me.E1Fofs.Size = New System.Drawing.Size(474, 72)
        Me.E1Fofs.TabIndex = 73
        Me.E1Fofs.TabStop = False
        Me.E1Fofs.Text = "Frequency Offset"
        '
        'FarFofsQ
        '
        Me.FarFofsQ.BackColor = System.Drawing.SystemColors.Control
        Me.FarFofsQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarFofsQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarFofsQ.ForeColor = System.Drawing.Color.Black
        Me.FarFofsQ.FormatToType = valrevexLabel.FormatType.Int
        Me.FarFofsQ.Location = New System.Drawing.Point(363, 48)
        Me.FarFofsQ.Name = "FarFofsQ"
        Me.FarFofsQ.Size = New System.Drawing.Size(90, 18)
        Me.FarFofsQ.TabIndex = 304
        Me.FarFofsQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarFofsQ.valrevexDisableBackColor = False
        Me.FarFofsQ.valrevexDisableText = False
        Me.FarFofsQ.valrevexDpArrayIndex = CType(2, Byte)
        Me.FarFofsQ.valrevexDpName = "RcvFrequencyOffset"
        Me.FarFofsQ.valrevexGrpIndex = CType(1, Short)
        '
        'FarFofsR
        '
        Me.FarFofsR.BackColor = System.Drawing.SystemColors.Control
        Me.FarFofsR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarFofsR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarFofsR.ForeColor = System.Drawing.Color.Black
        Me.FarFofsR.FormatToType = valrevexLabel.FormatType.Int
        Me.FarFofsR.Location = New System.Drawing.Point(242, 48)
        Me.FarFofsR.Name = "FarFofsR"
        Me.FarFofsR.Size = New System.Drawing.Size(90, 18)
        Me.FarFofsR.TabIndex = 303
        Me.FarFofsR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarFofsR.valrevexDisableBackColor = False
        Me.FarFofsR.valrevexDisableText = False
        Me.FarFofsR.valrevexDpArrayIndex = CType(1, Byte)
        Me.FarFofsR.valrevexDpName = "RcvFrequencyOffset"
        Me.FarFofsR.valrevexGrpIndex = CType(1, Short)
        '
        'FarFofsS
        '
        Me.FarFofsS.BackColor = System.Drawing.SystemColors.Control
        Me.FarFofsS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarFofsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarFofsS.ForeColor = System.Drawing.Color.Black
        Me.FarFofsS.FormatToType = valrevexLabel.FormatType.Int
        Me.FarFofsS.Location = New System.Drawing.Point(121, 48)
        Me.FarFofsS.Name = "FarFofsS"
        Me.FarFofsS.Size = New System.Drawing.Size(90, 18)
        Me.FarFofsS.TabIndex = 302
        Me.FarFofsS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarFofsS.valrevexDisableBackColor = False
        Me.FarFofsS.valrevexDisableText = False
        Me.FarFofsS.valrevexDpName = "RcvFrequencyOffset"
        Me.FarFofsS.valrevexGrpIndex = CType(1, Short)
        '
        'lblFarFoFs
        '
        Me.lblFarFoFs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarFoFs.Location = New System.Drawing.Point(8, 48)
        Me.lblFarFoFs.Name = "lblFarFoFs"
        Me.lblFarFoFs.Size = New System.Drawing.Size(106, 18)
        Me.lblFarFoFs.TabIndex = 301
        Me.lblFarFoFs.Text = "Far Freq Offset"
        Me.lblFarFoFs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFarFoFs.valrevexDpName = "RcvFrequencyOffset"
        Me.lblFarFoFs.valrevexGrpIndex = CType(1, Short)
        '
        'FofsQ
        '
        Me.FofsQ.BackColor = System.Drawing.SystemColors.Control
        Me.FofsQ.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsQ.ForeColor = System.Drawing.Color.Black
        Me.FofsQ.FormatToType = valrevexLabel.FormatType.Int
        Me.FofsQ.Location = New System.Drawing.Point(363, 28)
        Me.FofsQ.Name = "FofsQ"
        Me.FofsQ.Size = New System.Drawing.Size(90, 18)
        Me.FofsQ.TabIndex = 300
        Me.FofsQ.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsQ.valrevexDisableBackColor = False
        Me.FofsQ.valrevexDisableText = False
        Me.FofsQ.valrevexDpArrayIndex = CType(2, Byte)
        Me.FofsQ.valrevexDpName = "XmtFrequencyOffset"
        Me.FofsQ.valrevexGrpIndex = CType(1, Short)
        '
        'FofsR
        '
        Me.FofsR.BackColor = System.Drawing.SystemColors.Control
        Me.FofsR.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsR.ForeColor = System.Drawing.Color.Black
        Me.FofsR.FormatToType = valrevexLabel.FormatType.Int
        Me.FofsR.Location = New System.Drawing.Point(242, 28)
        Me.FofsR.Name = "FofsR"
        Me.FofsR.Size = New System.Drawing.Size(90, 18)
        Me.FofsR.TabIndex = 299
        Me.FofsR.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsR.valrevexDisableBackColor = False
        Me.FofsR.valrevexDisableText = False
        Me.FofsR.valrevexDpArrayIndex = CType(1, Byte)
        Me.FofsR.valrevexDpName = "XmtFrequencyOffset"
        Me.FofsR.valrevexGrpIndex = CType(1, Short)
        '
        'lblOfs
        '
        Me.lblOfs.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOfs.Location = New System.Drawing.Point(8, 28)
        Me.lblOfs.Name = "lblOfs"
        Me.lblOfs.Size = New System.Drawing.Size(106, 18)
        Me.lblOfs.TabIndex = 298
        Me.lblOfs.Text = "Frequency Offset"
        Me.lblOfs.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblOfs.valrevexDpName = "XmtFrequencyOffset"
        Me.lblOfs.valrevexGrpIndex = CType(1, Short)
        '
        'FofsS
        '
        Me.FofsS.BackColor = System.Drawing.SystemColors.Control
        Me.FofsS.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FofsS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FofsS.ForeColor = System.Drawing.Color.Black
        Me.FofsS.FormatToType = valrevexLabel.FormatType.Int
        Me.FofsS.Location = New System.Drawing.Point(121, 28)
        Me.FofsS.Name = "FofsS"
        Me.FofsS.Size = New System.Drawing.Size(90, 18)
        Me.FofsS.TabIndex = 297
        Me.FofsS.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FofsS.valrevexDisableBackColor = False
        Me.FofsS.valrevexDisableText = False
        Me.FofsS.valrevexDpName = "XmtFrequencyOffset"
        Me.FofsS.valrevexGrpIndex = CType(1, Short)
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(363, 12)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(90, 13)
        Me.Label7.TabIndex = 279
        Me.Label7.Text = "E1-Q"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.Location = New System.Drawing.Point(242, 12)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(90, 13)
        Me.Label8.TabIndex = 278
        Me.Label8.Text = "E1-R"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(121, 12)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(90, 13)
        Me.Label9.TabIndex = 277
        Me.Label9.Text = "E1-S"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'grbE1
        '
        Me.grbE1.Controls.Add(Me.lblE1Q)
        Me.grbE1.Controls.Add(Me.lblE1R)
        Me.grbE1.Controls.Add(Me.lblLineCode)
        Me.grbE1.Controls.Add(Me.lblE1S)
        Me.grbE1.Controls.Add(Me.LineCodeS)
        Me.grbE1.Controls.Add(Me.LineCodeR)
        Me.grbE1.Controls.Add(Me.LineCodeQ)
        Me.grbE1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbE1.Location = New System.Drawing.Point(1, 5)
        Me.grbE1.Name = "grbE1"
        Me.grbE1.Size = New System.Drawing.Size(474, 54)
        Me.grbE1.TabIndex = 71
        Me.grbE1.TabStop = False
        Me.grbE1.Text = "E1 Setup"
        '
        'lblE1Q
        '
        Me.lblE1Q.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblE1Q.Location = New System.Drawing.Point(363, 12)
        Me.lblE1Q.Name = "lblE1Q"
        Me.lblE1Q.Size = New System.Drawing.Size(90, 13)
        Me.lblE1Q.TabIndex = 276
        Me.lblE1Q.Text = "E1-Q"
        Me.lblE1Q.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblE1R
        '
        Me.lblE1R.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblE1R.Location = New System.Drawing.Point(242, 12)
        Me.lblE1R.Name = "lblE1R"
        Me.lblE1R.Size = New System.Drawing.Size(90, 13)
        Me.lblE1R.TabIndex = 266
        Me.lblE1R.Text = "E1-R"
        Me.lblE1R.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLineCode
        '
        Me.lblLineCode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLineCode.Location = New System.Drawing.Point(8, 28)
        Me.lblLineCode.Name = "lblLineCode"
        Me.lblLineCode.Size = New System.Drawing.Size(106, 18)
        Me.lblLineCode.TabIndex = 249
        Me.lblLineCode.Text = "Line Code"
        Me.lblLineCode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLineCode.valrevexDpName = "LineCode"
        Me.lblLineCode.valrevexGrpIndex = CType(1, Short)
        '
        'lblE1S
        '
        Me.lblE1S.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.lblE1S.Location = New System.Drawing.Point(121, 12)
        Me.lblE1S.Name = "lblE1S"
        Me.lblE1S.Size = New System.Drawing.Size(90, 13)
        Me.lblE1S.TabIndex = 241
        Me.lblE1S.Text = "E1-S"
        Me.lblE1S.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LineCodeS
        '
        Me.LineCodeS.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeS.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeS.ForeColor = System.Drawing.Color.Black
        Me.LineCodeS.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeS.ItemHeight = 13
        Me.LineCodeS.Location = New System.Drawing.Point(121, 25)
        Me.LineCodeS.MaxDropDownItems = 15
        Me.LineCodeS.Name = "LineCodeS"
        Me.LineCodeS.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeS.TabIndex = 254
        Me.LineCodeS.valrevexDisableText = False
        Me.LineCodeS.valrevexDpAdditionalValue = ""
        Me.LineCodeS.valrevexDpMax = 0
        Me.LineCodeS.valrevexDpMin = 0
        Me.LineCodeS.valrevexDpName = "LineCode"
        Me.LineCodeS.valrevexGrpIndex = CType(1, Short)
        '
        'LineCodeR
        '
        Me.LineCodeR.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeR.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeR.ForeColor = System.Drawing.Color.Black
        Me.LineCodeR.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeR.ItemHeight = 13
        Me.LineCodeR.Location = New System.Drawing.Point(242, 25)
        Me.LineCodeR.MaxDropDownItems = 15
        Me.LineCodeR.Name = "LineCodeR"
        Me.LineCodeR.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeR.TabIndex = 268
        Me.LineCodeR.valrevexDisableText = False
        Me.LineCodeR.valrevexDpAdditionalValue = ""
        Me.LineCodeR.valrevexDpArrayIndex = CType(1, Byte)
        Me.LineCodeR.valrevexDpMax = 0
        Me.LineCodeR.valrevexDpMin = 0
        Me.LineCodeR.valrevexDpName = "LineCode"
        Me.LineCodeR.valrevexGrpIndex = CType(1, Short)
        '
        'LineCodeQ
        '
        Me.LineCodeQ.BackColor = System.Drawing.SystemColors.Window
        Me.LineCodeQ.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LineCodeQ.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LineCodeQ.ForeColor = System.Drawing.Color.Black
        Me.LineCodeQ.FormatToType = valrevexComboBox.FormatType.None
        Me.LineCodeQ.ItemHeight = 13
        Me.LineCodeQ.Location = New System.Drawing.Point(363, 25)
        Me.LineCodeQ.MaxDropDownItems = 15
        Me.LineCodeQ.Name = "LineCodeQ"
        Me.LineCodeQ.Size = New System.Drawing.Size(90, 21)
        Me.LineCodeQ.TabIndex = 278
        Me.LineCodeQ.valrevexDisableText = False
        Me.LineCodeQ.valrevexDpAdditionalValue = ""
        Me.LineCodeQ.valrevexDpArrayIndex = CType(2, Byte)
        Me.LineCodeQ.valrevexDpMax = 0
        Me.LineCodeQ.valrevexDpMin = 0
        Me.LineCodeQ.valrevexDpName = "LineCode"
        Me.LineCodeQ.valrevexGrpIndex = CType(1, Short)
        '
        'TabSlot
        '
        Me.TabSlot.Controls.Add(Me.grbSlotData)
        Me.TabSlot.Location = New System.Drawing.Point(4, 23)
        Me.TabSlot.Name = "TabSlot"
        Me.TabSlot.Size = New System.Drawing.Size(493, 369)
        Me.TabSlot.TabIndex = 4
        Me.TabSlot.Text = "Errors & Test Bytes"
        Me.TabSlot.ToolTipText = "Errors and Test Information"
        '
        'grbSlotData
        '
        Me.grbSlotData.Controls.Add(Me.ValrevexCheckBox1)
        Me.grbSlotData.Controls.Add(Me.FarCount7)
        Me.grbSlotData.Controls.Add(Me.FarCount6)
        Me.grbSlotData.Controls.Add(Me.FarCount5)
        Me.grbSlotData.Controls.Add(Me.FarCount4)
        Me.grbSlotData.Controls.Add(Me.FarBer7)
        Me.grbSlotData.Controls.Add(Me.FarBer6)
        Me.grbSlotData.Controls.Add(Me.FarBer5)
        Me.grbSlotData.Controls.Add(Me.FarBer4)
        Me.grbSlotData.Controls.Add(Me.lblFarCount)
        Me.grbSlotData.Controls.Add(Me.LocCount7)
        Me.grbSlotData.Controls.Add(Me.LocCount6)
        Me.grbSlotData.Controls.Add(Me.LocCount5)
        Me.grbSlotData.Controls.Add(Me.LocCount4)
        Me.grbSlotData.Controls.Add(Me.LocBer7)
        Me.grbSlotData.Controls.Add(Me.LocBer6)
        Me.grbSlotData.Controls.Add(Me.LocBer5)
        Me.grbSlotData.Controls.Add(Me.LocBer4)
        Me.grbSlotData.Controls.Add(Me.lblLCount)
        Me.grbSlotData.Controls.Add(Me.Label3)
        Me.grbSlotData.Controls.Add(Me.Label2)
        Me.grbSlotData.Controls.Add(Me.RcvByte7)
        Me.grbSlotData.Controls.Add(Me.RcvByte6)
        Me.grbSlotData.Controls.Add(Me.RcvByte5)
        Me.grbSlotData.Controls.Add(Me.RcvByte4)
        Me.grbSlotData.Controls.Add(Me.RcvByte3)
        Me.grbSlotData.Controls.Add(Me.RcvByte2)
        Me.grbSlotData.Controls.Add(Me.RcvByte1)
        Me.grbSlotData.Controls.Add(Me.XmtByte7)
        Me.grbSlotData.Controls.Add(Me.XmtByte6)
        Me.grbSlotData.Controls.Add(Me.XmtByte5)
        Me.grbSlotData.Controls.Add(Me.XmtByte4)
        Me.grbSlotData.Controls.Add(Me.XmtByte3)
        Me.grbSlotData.Controls.Add(Me.XmtByte2)
        Me.grbSlotData.Controls.Add(Me.XmtByte1)
        Me.grbSlotData.Controls.Add(Me.Label1)
        Me.grbSlotData.Controls.Add(Me.VtStatus7)
        Me.grbSlotData.Controls.Add(Me.VtStatus6)
        Me.grbSlotData.Controls.Add(Me.VtStatus5)
        Me.grbSlotData.Controls.Add(Me.VtStatus4)
        Me.grbSlotData.Controls.Add(Me.VtStatus3)
        Me.grbSlotData.Controls.Add(Me.VtStatus2)
        Me.grbSlotData.Controls.Add(Me.VtStatus1)
        Me.grbSlotData.Controls.Add(Me.Vt7)
        Me.grbSlotData.Controls.Add(Me.Vt6)
        Me.grbSlotData.Controls.Add(Me.Vt5)
        Me.grbSlotData.Controls.Add(Me.Vt4)
        Me.grbSlotData.Controls.Add(Me.Vt3)
        Me.grbSlotData.Controls.Add(Me.Vt2)
        Me.grbSlotData.Controls.Add(Me.Vt1)
        Me.grbSlotData.Controls.Add(Me.lblSLot7)
        Me.grbSlotData.Controls.Add(Me.lblSlot6)
        Me.grbSlotData.Controls.Add(Me.lblSLot5)
        Me.grbSlotData.Controls.Add(Me.lblSlot4)
        Me.grbSlotData.Controls.Add(Me.lblSlot3)
        Me.grbSlotData.Controls.Add(Me.lblSlot2)
        Me.grbSlotData.Controls.Add(Me.FarCount3)
        Me.grbSlotData.Controls.Add(Me.FarBer3)
        Me.grbSlotData.Controls.Add(Me.FarCount2)
        Me.grbSlotData.Controls.Add(Me.FarBer2)
        Me.grbSlotData.Controls.Add(Me.FarCount1)
        Me.grbSlotData.Controls.Add(Me.FarBer1)
        Me.grbSlotData.Controls.Add(Me.lblFarBer)
        Me.grbSlotData.Controls.Add(Me.lblRcvByte)
        Me.grbSlotData.Controls.Add(Me.lblVt)
        Me.grbSlotData.Controls.Add(Me.LocCount3)
        Me.grbSlotData.Controls.Add(Me.LocBer3)
        Me.grbSlotData.Controls.Add(Me.LocCount2)
        Me.grbSlotData.Controls.Add(Me.LocBer2)
        Me.grbSlotData.Controls.Add(Me.lblSlot1)
        Me.grbSlotData.Controls.Add(Me.LocCount1)
        Me.grbSlotData.Controls.Add(Me.LocBer1)
        Me.grbSlotData.Controls.Add(Me.lblLBer)
        Me.grbSlotData.Controls.Add(Me.lblStatusa)
        Me.grbSlotData.Controls.Add(Me.lblXmtByte)
        Me.grbSlotData.Controls.Add(Me.lblSlotX)
        Me.grbSlotData.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSlotData.Location = New System.Drawing.Point(3, 6)
        Me.grbSlotData.Name = "grbSlotData"
        Me.grbSlotData.Size = New System.Drawing.Size(440, 211)
        Me.grbSlotData.TabIndex = 74
        Me.grbSlotData.TabStop = False
        Me.grbSlotData.Text = "Slot Status"
        '
        'ValrevexCheckBox1
        '
        Me.ValrevexCheckBox1.Appearance = System.Windows.Forms.Appearance.Button
        Me.ValrevexCheckBox1.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexCheckBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.ValrevexCheckBox1.ForeColor = System.Drawing.Color.Black
        Me.ValrevexCheckBox1.Location = New System.Drawing.Point(231, 187)
        Me.ValrevexCheckBox1.Name = "ValrevexCheckBox1"
        Me.ValrevexCheckBox1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ValrevexCheckBox1.Size = New System.Drawing.Size(201, 18)
        Me.ValrevexCheckBox1.TabIndex = 677
        Me.ValrevexCheckBox1.Text = "Clear CV Counts"
        Me.ValrevexCheckBox1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ValrevexCheckBox1.valrevexDisableBackColor = True
        Me.ValrevexCheckBox1.valrevexDisableText = False
        Me.ValrevexCheckBox1.valrevexDpName = "rstBip2All"
        Me.ValrevexCheckBox1.valrevexGrpIndex = CType(1, Short)
        '
        'FarCount7
        '
        Me.FarCount7.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount7.ForeColor = System.Drawing.Color.Black
        Me.FarCount7.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCount7.Location = New System.Drawing.Point(388, 160)
        Me.FarCount7.Name = "FarCount7"
        Me.FarCount7.Size = New System.Drawing.Size(44, 21)
        Me.FarCount7.TabIndex = 676
        Me.FarCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount7.valrevexDisableBackColor = False
        Me.FarCount7.valrevexDisableText = False
        Me.FarCount7.valrevexDpArrayIndex = CType(6, Byte)
        Me.FarCount7.valrevexDpName = "Bip2FebeCount"
        Me.FarCount7.valrevexGrpIndex = CType(1, Short)
        '
        'FarCount6
        '
        Me.FarCount6.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount6.ForeColor = System.Drawing.Color.Black
        Me.FarCount6.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCount6.Location = New System.Drawing.Point(388, 139)
        Me.FarCount6.Name = "FarCount6"
        Me.FarCount6.Size = New System.Drawing.Size(44, 21)
        Me.FarCount6.TabIndex = 675
        Me.FarCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount6.valrevexDisableBackColor = False
        Me.FarCount6.valrevexDisableText = False
        Me.FarCount6.valrevexDpArrayIndex = CType(5, Byte)
        Me.FarCount6.valrevexDpName = "Bip2FebeCount"
        Me.FarCount6.valrevexGrpIndex = CType(1, Short)
        '
        'FarCount5
        '
        Me.FarCount5.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount5.ForeColor = System.Drawing.Color.Black
        Me.FarCount5.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCount5.Location = New System.Drawing.Point(388, 118)
        Me.FarCount5.Name = "FarCount5"
        Me.FarCount5.Size = New System.Drawing.Size(44, 21)
        Me.FarCount5.TabIndex = 674
        Me.FarCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount5.valrevexDisableBackColor = False
        Me.FarCount5.valrevexDisableText = False
        Me.FarCount5.valrevexDpArrayIndex = CType(4, Byte)
        Me.FarCount5.valrevexDpName = "Bip2FebeCount"
        Me.FarCount5.valrevexGrpIndex = CType(1, Short)
        '
        'FarCount4
        '
        Me.FarCount4.BackColor = System.Drawing.SystemColors.Control
        Me.FarCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarCount4.ForeColor = System.Drawing.Color.Black
        Me.FarCount4.FormatToType = valrevexLabel.FormatType.Int
        Me.FarCount4.Location = New System.Drawing.Point(388, 97)
        Me.FarCount4.Name = "FarCount4"
        Me.FarCount4.Size = New System.Drawing.Size(44, 21)
        Me.FarCount4.TabIndex = 673
        Me.FarCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarCount4.valrevexDisableBackColor = False
        Me.FarCount4.valrevexDisableText = False
        Me.FarCount4.valrevexDpArrayIndex = CType(3, Byte)
        Me.FarCount4.valrevexDpName = "Bip2FebeCount"
        Me.FarCount4.valrevexGrpIndex = CType(1, Short)
        '
        'FarBer7
        '
        Me.FarBer7.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer7.ForeColor = System.Drawing.Color.Black
        Me.FarBer7.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBer7.Location = New System.Drawing.Point(332, 160)
        Me.FarBer7.Name = "FarBer7"
        Me.FarBer7.Size = New System.Drawing.Size(55, 21)
        Me.FarBer7.TabIndex = 672
        Me.FarBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer7.valrevexDisableBackColor = False
        Me.FarBer7.valrevexDisableText = False
        Me.FarBer7.valrevexDpArrayIndex = CType(6, Byte)
        Me.FarBer7.valrevexDpName = "Bip2Feber"
        Me.FarBer7.valrevexGrpIndex = CType(1, Short)
        '
        'FarBer6
        '
        Me.FarBer6.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer6.ForeColor = System.Drawing.Color.Black
        Me.FarBer6.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBer6.Location = New System.Drawing.Point(332, 139)
        Me.FarBer6.Name = "FarBer6"
        Me.FarBer6.Size = New System.Drawing.Size(55, 21)
        Me.FarBer6.TabIndex = 671
        Me.FarBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer6.valrevexDisableBackColor = False
        Me.FarBer6.valrevexDisableText = False
        Me.FarBer6.valrevexDpArrayIndex = CType(5, Byte)
        Me.FarBer6.valrevexDpName = "Bip2Feber"
        Me.FarBer6.valrevexGrpIndex = CType(1, Short)
        '
        'FarBer5
        '
        Me.FarBer5.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer5.ForeColor = System.Drawing.Color.Black
        Me.FarBer5.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBer5.Location = New System.Drawing.Point(332, 118)
        Me.FarBer5.Name = "FarBer5"
        Me.FarBer5.Size = New System.Drawing.Size(55, 21)
        Me.FarBer5.TabIndex = 670
        Me.FarBer5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer5.valrevexDisableBackColor = False
        Me.FarBer5.valrevexDisableText = False
        Me.FarBer5.valrevexDpArrayIndex = CType(4, Byte)
        Me.FarBer5.valrevexDpName = "Bip2Feber"
        Me.FarBer5.valrevexGrpIndex = CType(1, Short)
        '
        'FarBer4
        '
        Me.FarBer4.BackColor = System.Drawing.SystemColors.Control
        Me.FarBer4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FarBer4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FarBer4.ForeColor = System.Drawing.Color.Black
        Me.FarBer4.FormatToType = valrevexLabel.FormatType.Int
        Me.FarBer4.Location = New System.Drawing.Point(332, 97)
        Me.FarBer4.Name = "FarBer4"
        Me.FarBer4.Size = New System.Drawing.Size(55, 21)
        Me.FarBer4.TabIndex = 669
        Me.FarBer4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FarBer4.valrevexDisableBackColor = False
        Me.FarBer4.valrevexDisableText = False
        Me.FarBer4.valrevexDpArrayIndex = CType(3, Byte)
        Me.FarBer4.valrevexDpName = "Bip2Feber"
        Me.FarBer4.valrevexGrpIndex = CType(1, Short)
        '
        'lblFarCount
        '
        Me.lblFarCount.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFarCount.Location = New System.Drawing.Point(388, 21)
        Me.lblFarCount.Name = "lblFarCount"
        Me.lblFarCount.Size = New System.Drawing.Size(44, 13)
        Me.lblFarCount.TabIndex = 668
        Me.lblFarCount.Text = "Count"
        Me.lblFarCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblFarCount.valrevexDpName = "Bip2FebeCount"
        Me.lblFarCount.valrevexGrpIndex = CType(1, Short)
        '
        'LocCount7
        '
        Me.LocCount7.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount7.ForeColor = System.Drawing.Color.Black
        Me.LocCount7.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCount7.Location = New System.Drawing.Point(287, 160)
        Me.LocCount7.Name = "LocCount7"
        Me.LocCount7.Size = New System.Drawing.Size(44, 21)
        Me.LocCount7.TabIndex = 667
        Me.LocCount7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount7.valrevexDisableBackColor = False
        Me.LocCount7.valrevexDisableText = False
        Me.LocCount7.valrevexDpArrayIndex = CType(6, Byte)
        Me.LocCount7.valrevexDpName = "Bip2Count"
        Me.LocCount7.valrevexGrpIndex = CType(1, Short)
        '
        'LocCount6
        '
        Me.LocCount6.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount6.ForeColor = System.Drawing.Color.Black
        Me.LocCount6.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCount6.Location = New System.Drawing.Point(287, 139)
        Me.LocCount6.Name = "LocCount6"
        Me.LocCount6.Size = New System.Drawing.Size(44, 21)
        Me.LocCount6.TabIndex = 666
        Me.LocCount6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount6.valrevexDisableBackColor = False
        Me.LocCount6.valrevexDisableText = False
        Me.LocCount6.valrevexDpArrayIndex = CType(5, Byte)
        Me.LocCount6.valrevexDpName = "Bip2Count"
        Me.LocCount6.valrevexGrpIndex = CType(1, Short)
        '
        'LocCount5
        '
        Me.LocCount5.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount5.ForeColor = System.Drawing.Color.Black
        Me.LocCount5.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCount5.Location = New System.Drawing.Point(287, 118)
        Me.LocCount5.Name = "LocCount5"
        Me.LocCount5.Size = New System.Drawing.Size(44, 21)
        Me.LocCount5.TabIndex = 665
        Me.LocCount5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount5.valrevexDisableBackColor = False
        Me.LocCount5.valrevexDisableText = False
        Me.LocCount5.valrevexDpArrayIndex = CType(4, Byte)
        Me.LocCount5.valrevexDpName = "Bip2Count"
        Me.LocCount5.valrevexGrpIndex = CType(1, Short)
        '
        'LocCount4
        '
        Me.LocCount4.BackColor = System.Drawing.SystemColors.Control
        Me.LocCount4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocCount4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocCount4.ForeColor = System.Drawing.Color.Black
        Me.LocCount4.FormatToType = valrevexLabel.FormatType.Int
        Me.LocCount4.Location = New System.Drawing.Point(287, 97)
        Me.LocCount4.Name = "LocCount4"
        Me.LocCount4.Size = New System.Drawing.Size(44, 21)
        Me.LocCount4.TabIndex = 664
        Me.LocCount4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocCount4.valrevexDisableBackColor = False
        Me.LocCount4.valrevexDisableText = False
        Me.LocCount4.valrevexDpArrayIndex = CType(3, Byte)
        Me.LocCount4.valrevexDpName = "Bip2Count"
        Me.LocCount4.valrevexGrpIndex = CType(1, Short)
        '
        'LocBer7
        '
        Me.LocBer7.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer7.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer7.ForeColor = System.Drawing.Color.Black
        Me.LocBer7.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBer7.Location = New System.Drawing.Point(231, 160)
        Me.LocBer7.Name = "LocBer7"
        Me.LocBer7.Size = New System.Drawing.Size(55, 21)
        Me.LocBer7.TabIndex = 663
        Me.LocBer7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer7.valrevexDisableBackColor = False
        Me.LocBer7.valrevexDisableText = False
        Me.LocBer7.valrevexDpArrayIndex = CType(6, Byte)
        Me.LocBer7.valrevexDpName = "Bip2Ber"
        Me.LocBer7.valrevexGrpIndex = CType(1, Short)
        '
        'LocBer6
        '
        Me.LocBer6.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer6.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer6.ForeColor = System.Drawing.Color.Black
        Me.LocBer6.FormatToType = valrevexLabel.FormatType.Int
        Me.LocBer6.Location = New System.Drawing.Point(231, 139)
        Me.LocBer6.Name = "LocBer6"
        Me.LocBer6.Size = New System.Drawing.Size(55, 21)
        Me.LocBer6.TabIndex = 662
        Me.LocBer6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LocBer6.valrevexDisableBackColor = False
        Me.LocBer6.valrevexDisableText = False
        Me.LocBer6.valrevexDpArrayIndex = CType(5, Byte)
        Me.LocBer6.valrevexDpName = "Bip2Ber"
        Me.LocBer6.valrevexGrpIndex = CType(1, Short)
        '
        'LocBer5
        '
        Me.LocBer5.BackColor = System.Drawing.SystemColors.Control
        Me.LocBer5.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LocBer5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocBer5.ForeColor = System.Drawing.Color.Black
        Me.LocBer5.FormatToType = valrevexLabel.FormatType.Int
    End Sub

End Class
