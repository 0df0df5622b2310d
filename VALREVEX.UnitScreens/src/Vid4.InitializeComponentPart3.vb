Partial Public Class Vid4
    Inherits ValrevexBaseUnit.UnitBaseControl

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        '
        'Label8
        '
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(114, 16)
        Me.Label8.TabIndex = 49
        Me.Label8.Text = "Boot"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VideoSourceBootWant
        '
        Me.VideoSourceBootWant.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceBootWant.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceBootWant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceBootWant.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceBootWant.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.VideoSourceBootWant.ItemHeight = 13
        Me.VideoSourceBootWant.Location = New System.Drawing.Point(90, 27)
        Me.VideoSourceBootWant.MaxDropDownItems = 15
        Me.VideoSourceBootWant.Name = "VideoSourceBootWant"
        Me.VideoSourceBootWant.Size = New System.Drawing.Size(114, 21)
        Me.VideoSourceBootWant.TabIndex = 1
        Me.VideoSourceBootWant.ValuesToDiscard = Nothing
        Me.VideoSourceBootWant.ValuesToKeep = Nothing
        Me.VideoSourceBootWant.valrevexDisableText = False
        Me.VideoSourceBootWant.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceBootWant.valrevexDpMax = 0
        Me.VideoSourceBootWant.valrevexDpMin = 0
        Me.VideoSourceBootWant.valrevexDpName = "VideoSourceBootWant"
        Me.VideoSourceBootWant.valrevexGrpIndex = 1
        '
        'VideoSourceFarEnd
        '
        Me.VideoSourceFarEnd.BackColor = System.Drawing.SystemColors.Control
        Me.VideoSourceFarEnd.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoSourceFarEnd.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceFarEnd.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceFarEnd.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.VideoSourceFarEnd.Location = New System.Drawing.Point(319, 27)
        Me.VideoSourceFarEnd.Name = "VideoSourceFarEnd"
        Me.VideoSourceFarEnd.Size = New System.Drawing.Size(114, 21)
        Me.VideoSourceFarEnd.TabIndex = 31
        Me.VideoSourceFarEnd.Text = "-"
        Me.VideoSourceFarEnd.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoSourceFarEnd.valrevexDisableBackColor = False
        Me.VideoSourceFarEnd.valrevexDisableText = False
        Me.VideoSourceFarEnd.valrevexDpName = "VideoSourceFarEnd"
        Me.VideoSourceFarEnd.valrevexGrpIndex = 1
        '
        'ValrevexHeader17
        '
        Me.ValrevexHeader17.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ValrevexHeader17.Location = New System.Drawing.Point(8, 26)
        Me.ValrevexHeader17.Name = "ValrevexHeader17"
        Me.ValrevexHeader17.Size = New System.Drawing.Size(79, 21)
        Me.ValrevexHeader17.TabIndex = 0
        Me.ValrevexHeader17.Text = "Port"
        Me.ValrevexHeader17.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexHeader17.valrevexDpName = "MPEG4Blank"
        Me.ValrevexHeader17.valrevexGrpIndex = 1
        '
        'grpVidOutLocal
        '
        Me.grpVidOutLocal.Controls.Add(Me.ClosedCaption)
        Me.grpVidOutLocal.Controls.Add(Me.lblClosedCaption)
        Me.grpVidOutLocal.Controls.Add(Me.lblVideoOutput)
        Me.grpVidOutLocal.Controls.Add(Me.VideoOutput)
        Me.grpVidOutLocal.Controls.Add(Me.lblLoopback)
        Me.grpVidOutLocal.Controls.Add(Me.Loopback)
        Me.grpVidOutLocal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grpVidOutLocal.Location = New System.Drawing.Point(5, 7)
        Me.grpVidOutLocal.Name = "grpVidOutLocal"
        Me.grpVidOutLocal.Size = New System.Drawing.Size(208, 92)
        Me.grpVidOutLocal.TabIndex = 39
        Me.grpVidOutLocal.TabStop = False
        Me.grpVidOutLocal.Text = " Local Video Output"
        '
        'ClosedCaption
        '
        Me.ClosedCaption.BackColor = System.Drawing.SystemColors.Window
        Me.ClosedCaption.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.ClosedCaption.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ClosedCaption.ForeColor = System.Drawing.Color.Black
        Me.ClosedCaption.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.ClosedCaption.ItemHeight = 13
        Me.ClosedCaption.Location = New System.Drawing.Point(90, 42)
        Me.ClosedCaption.MaxDropDownItems = 15
        Me.ClosedCaption.Name = "ClosedCaption"
        Me.ClosedCaption.Size = New System.Drawing.Size(114, 21)
        Me.ClosedCaption.TabIndex = 268
        Me.ClosedCaption.ValuesToDiscard = Nothing
        Me.ClosedCaption.ValuesToKeep = Nothing
        Me.ClosedCaption.valrevexDisableText = False
        Me.ClosedCaption.valrevexDpAdditionalValue = Nothing
        Me.ClosedCaption.valrevexDpMax = 0
        Me.ClosedCaption.valrevexDpMin = 0
        Me.ClosedCaption.valrevexDpName = "ClosedCaption"
        Me.ClosedCaption.valrevexGrpIndex = 1
        '
        'lblClosedCaption
        '
        Me.lblClosedCaption.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblClosedCaption.Location = New System.Drawing.Point(7, 42)
        Me.lblClosedCaption.Name = "lblClosedCaption"
        Me.lblClosedCaption.Size = New System.Drawing.Size(85, 21)
        Me.lblClosedCaption.TabIndex = 267
        Me.lblClosedCaption.Text = "Closed Caption"
        Me.lblClosedCaption.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblClosedCaption.valrevexDpName = "ClosedCaption"
        Me.lblClosedCaption.valrevexGrpIndex = 1
        '
        'lblVideoOutput
        '
        Me.lblVideoOutput.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoOutput.Location = New System.Drawing.Point(7, 20)
        Me.lblVideoOutput.Name = "lblVideoOutput"
        Me.lblVideoOutput.Size = New System.Drawing.Size(79, 21)
        Me.lblVideoOutput.TabIndex = 263
        Me.lblVideoOutput.Text = "Port"
        Me.lblVideoOutput.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoOutput.valrevexDpName = "VideoOutput"
        Me.lblVideoOutput.valrevexGrpIndex = 1
        '
        'VideoOutput
        '
        Me.VideoOutput.BackColor = System.Drawing.SystemColors.Window
        Me.VideoOutput.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoOutput.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoOutput.ForeColor = System.Drawing.Color.Black
        Me.VideoOutput.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.VideoOutput.ItemHeight = 13
        Me.VideoOutput.Location = New System.Drawing.Point(90, 20)
        Me.VideoOutput.MaxDropDownItems = 15
        Me.VideoOutput.Name = "VideoOutput"
        Me.VideoOutput.Size = New System.Drawing.Size(114, 21)
        Me.VideoOutput.TabIndex = 264
        Me.VideoOutput.ValuesToDiscard = Nothing
        Me.VideoOutput.ValuesToKeep = Nothing
        Me.VideoOutput.valrevexDisableText = False
        Me.VideoOutput.valrevexDpAdditionalValue = Nothing
        Me.VideoOutput.valrevexDpMax = 0
        Me.VideoOutput.valrevexDpMin = 0
        Me.VideoOutput.valrevexDpName = "VideoOutput"
        Me.VideoOutput.valrevexGrpIndex = 1
        '
        'lblLoopback
        '
        Me.lblLoopback.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoopback.Location = New System.Drawing.Point(8, 64)
        Me.lblLoopback.Name = "lblLoopback"
        Me.lblLoopback.Size = New System.Drawing.Size(79, 21)
        Me.lblLoopback.TabIndex = 266
        Me.lblLoopback.Text = "Loopback"
        Me.lblLoopback.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblLoopback.valrevexDpName = "Loopback"
        Me.lblLoopback.valrevexGrpIndex = 1
        '
        'Loopback
        '
        Me.Loopback.BackColor = System.Drawing.SystemColors.Window
        Me.Loopback.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.Loopback.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.Loopback.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Loopback.ForeColor = System.Drawing.Color.Black
        Me.Loopback.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.Loopback.ItemHeight = 13
        Me.Loopback.Location = New System.Drawing.Point(90, 64)
        Me.Loopback.Name = "Loopback"
        Me.Loopback.Size = New System.Drawing.Size(114, 21)
        Me.Loopback.TabIndex = 265
        Me.Loopback.ValuesToDiscard = Nothing
        Me.Loopback.ValuesToKeep = Nothing
        Me.Loopback.valrevexDisableText = False
        Me.Loopback.valrevexDpAdditionalValue = Nothing
        Me.Loopback.valrevexDpMax = 0
        Me.Loopback.valrevexDpMin = 0
        Me.Loopback.valrevexDpName = "Loopback"
        Me.Loopback.valrevexGrpIndex = 1
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.farCC2)
        Me.GroupBox1.Controls.Add(Me.farCC1)
        Me.GroupBox1.Controls.Add(Me.lblCC2Far)
        Me.GroupBox1.Controls.Add(Me.lblCC1Far)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel4)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel11)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel9)
        Me.GroupBox1.Controls.Add(Me.ValrevexLabel13)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(5, 267)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(483, 68)
        Me.GroupBox1.TabIndex = 38
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = " Far-End Signature"
        '
        'farCC2
        '
        Me.farCC2.BackColor = System.Drawing.SystemColors.Control
        Me.farCC2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.farCC2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.farCC2.ForeColor = System.Drawing.Color.Black
        Me.farCC2.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.farCC2.Location = New System.Drawing.Point(6, 42)
        Me.farCC2.Name = "farCC2"
        Me.farCC2.Size = New System.Drawing.Size(472, 21)
        Me.farCC2.TabIndex = 157
        Me.farCC2.Text = "-"
        Me.farCC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.farCC2.valrevexDisableBackColor = False
        Me.farCC2.valrevexDisableText = False
        Me.farCC2.valrevexDpName = "CC2Far"
        Me.farCC2.valrevexGrpIndex = 1
        '
        'farCC1
        '
        Me.farCC1.BackColor = System.Drawing.SystemColors.Control
        Me.farCC1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.farCC1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.farCC1.ForeColor = System.Drawing.Color.Black
        Me.farCC1.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.farCC1.Location = New System.Drawing.Point(6, 20)
        Me.farCC1.Name = "farCC1"
        Me.farCC1.Size = New System.Drawing.Size(472, 21)
        Me.farCC1.TabIndex = 156
        Me.farCC1.Text = "-"
        Me.farCC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.farCC1.valrevexDisableBackColor = False
        Me.farCC1.valrevexDisableText = False
        Me.farCC1.valrevexDpName = "CC1Far"
        Me.farCC1.valrevexGrpIndex = 1
        '
        'lblCC2Far
        '
        Me.lblCC2Far.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2Far.Location = New System.Drawing.Point(6, 42)
        Me.lblCC2Far.Name = "lblCC2Far"
        Me.lblCC2Far.Size = New System.Drawing.Size(45, 21)
        Me.lblCC2Far.TabIndex = 155
        Me.lblCC2Far.Text = "Line 2"
        Me.lblCC2Far.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2Far.valrevexDpName = "CC2Far"
        Me.lblCC2Far.valrevexGrpIndex = 1
        '
        'lblCC1Far
        '
        Me.lblCC1Far.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1Far.Location = New System.Drawing.Point(6, 20)
        Me.lblCC1Far.Name = "lblCC1Far"
        Me.lblCC1Far.Size = New System.Drawing.Size(45, 21)
        Me.lblCC1Far.TabIndex = 154
        Me.lblCC1Far.Text = "Line 1"
        Me.lblCC1Far.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1Far.valrevexDpName = "CC1Far"
        Me.lblCC1Far.valrevexGrpIndex = 1
        '
        'ValrevexLabel4
        '
        Me.ValrevexLabel4.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel4.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.ValrevexLabel4.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel4.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel4.Location = New System.Drawing.Point(336, 20)
        Me.ValrevexLabel4.Name = "ValrevexLabel4"
        Me.ValrevexLabel4.Size = New System.Drawing.Size(81, 21)
        Me.ValrevexLabel4.TabIndex = 158
        Me.ValrevexLabel4.Text = "-"
        Me.ValrevexLabel4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexLabel4.valrevexDisableBackColor = False
        Me.ValrevexLabel4.valrevexDisableText = False
        Me.ValrevexLabel4.valrevexDpName = "CC1LineFar"
        Me.ValrevexLabel4.valrevexGrpIndex = 1
        Me.ValrevexLabel4.Visible = False
        '
        'ValrevexLabel11
        '
        Me.ValrevexLabel11.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel11.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel11.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.ValrevexLabel11.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel11.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel11.Location = New System.Drawing.Point(419, 20)
        Me.ValrevexLabel11.Name = "ValrevexLabel11"
        Me.ValrevexLabel11.Size = New System.Drawing.Size(58, 21)
        Me.ValrevexLabel11.TabIndex = 160
        Me.ValrevexLabel11.Text = "-"
        Me.ValrevexLabel11.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexLabel11.valrevexDisableBackColor = False
        Me.ValrevexLabel11.valrevexDisableText = False
        Me.ValrevexLabel11.valrevexDpName = "CC1LeftFar"
        Me.ValrevexLabel11.valrevexGrpIndex = 1
        Me.ValrevexLabel11.Visible = False
        '
        'ValrevexLabel9
        '
        Me.ValrevexLabel9.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel9.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel9.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.ValrevexLabel9.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel9.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel9.Location = New System.Drawing.Point(336, 42)
        Me.ValrevexLabel9.Name = "ValrevexLabel9"
        Me.ValrevexLabel9.Size = New System.Drawing.Size(81, 21)
        Me.ValrevexLabel9.TabIndex = 159
        Me.ValrevexLabel9.Text = "-"
        Me.ValrevexLabel9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexLabel9.valrevexDisableBackColor = False
        Me.ValrevexLabel9.valrevexDisableText = False
        Me.ValrevexLabel9.valrevexDpName = "CC2LineFar"
        Me.ValrevexLabel9.valrevexGrpIndex = 1
        Me.ValrevexLabel9.Visible = False
        '
        'ValrevexLabel13
        '
        Me.ValrevexLabel13.BackColor = System.Drawing.SystemColors.Control
        Me.ValrevexLabel13.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ValrevexLabel13.Font = New System.Drawing.Font("Courier New", 9.0!)
        Me.ValrevexLabel13.ForeColor = System.Drawing.Color.Black
        Me.ValrevexLabel13.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.ValrevexLabel13.Location = New System.Drawing.Point(419, 42)
        Me.ValrevexLabel13.Name = "ValrevexLabel13"
        Me.ValrevexLabel13.Size = New System.Drawing.Size(58, 21)
        Me.ValrevexLabel13.TabIndex = 161
        Me.ValrevexLabel13.Text = "-"
        Me.ValrevexLabel13.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ValrevexLabel13.valrevexDisableBackColor = False
        Me.ValrevexLabel13.valrevexDisableText = False
        Me.ValrevexLabel13.valrevexDpName = "CC2LeftFar"
        Me.ValrevexLabel13.valrevexGrpIndex = 1
        Me.ValrevexLabel13.Visible = False
        '
        'tabIn
        '
        Me.tabIn.Controls.Add(Me.grbUnitID)
        Me.tabIn.Controls.Add(Me.grbVideoSource)
        Me.tabIn.Location = New System.Drawing.Point(4, 23)
        Me.tabIn.Name = "tabIn"
        Me.tabIn.Size = New System.Drawing.Size(493, 384)
        Me.tabIn.TabIndex = 2
        Me.tabIn.Text = "Video-In"
        '
        'grbUnitID
        '
        Me.grbUnitID.Controls.Add(Me.CC2)
        Me.grbUnitID.Controls.Add(Me.CC1)
        Me.grbUnitID.Controls.Add(Me.lblCC2)
        Me.grbUnitID.Controls.Add(Me.lblCC1)
        Me.grbUnitID.Controls.Add(Me.CC1Line)
        Me.grbUnitID.Controls.Add(Me.CC1Left)
        Me.grbUnitID.Controls.Add(Me.CC2Line)
        Me.grbUnitID.Controls.Add(Me.CC2Left)
        Me.grbUnitID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbUnitID.Location = New System.Drawing.Point(5, 132)
        Me.grbUnitID.Name = "grbUnitID"
        Me.grbUnitID.Size = New System.Drawing.Size(483, 70)
        Me.grbUnitID.TabIndex = 36
        Me.grbUnitID.TabStop = False
        Me.grbUnitID.Text = " Local Signature"
        '
        'CC2
        '
        Me.CC2.BackColor = System.Drawing.SystemColors.Window
        Me.CC2.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2.ForeColor = System.Drawing.Color.Black
        Me.CC2.Location = New System.Drawing.Point(43, 42)
        Me.CC2.MaxLength = 32
        Me.CC2.Name = "CC2"
        Me.CC2.Size = New System.Drawing.Size(292, 21)
        Me.CC2.TabIndex = 147
        Me.CC2.valrevexDisableText = False
        Me.CC2.valrevexDpName = "CC2"
        Me.CC2.valrevexGrpIndex = 1
        '
        'CC1
        '
        Me.CC1.BackColor = System.Drawing.SystemColors.Window
        Me.CC1.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1.ForeColor = System.Drawing.Color.Black
        Me.CC1.Location = New System.Drawing.Point(43, 19)
        Me.CC1.MaxLength = 32
        Me.CC1.Name = "CC1"
        Me.CC1.Size = New System.Drawing.Size(292, 21)
        Me.CC1.TabIndex = 146
        Me.CC1.valrevexDisableText = False
        Me.CC1.valrevexDpName = "CC1"
        Me.CC1.valrevexGrpIndex = 1
        '
        'lblCC2
        '
        Me.lblCC2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC2.Location = New System.Drawing.Point(6, 42)
        Me.lblCC2.Name = "lblCC2"
        Me.lblCC2.Size = New System.Drawing.Size(45, 21)
        Me.lblCC2.TabIndex = 155
        Me.lblCC2.Text = "Line 2"
        Me.lblCC2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC2.valrevexDpName = "CC2"
        Me.lblCC2.valrevexGrpIndex = 1
        '
        'lblCC1
        '
        Me.lblCC1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCC1.Location = New System.Drawing.Point(6, 20)
        Me.lblCC1.Name = "lblCC1"
        Me.lblCC1.Size = New System.Drawing.Size(45, 21)
        Me.lblCC1.TabIndex = 154
        Me.lblCC1.Text = "Line 1"
        Me.lblCC1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblCC1.valrevexDpName = "CC1"
        Me.lblCC1.valrevexGrpIndex = 1
        '
        'CC1Line
        '
        Me.CC1Line.BackColor = System.Drawing.SystemColors.Window
        Me.CC1Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC1Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1Line.ForeColor = System.Drawing.Color.Black
        Me.CC1Line.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.CC1Line.ItemHeight = 13
        Me.CC1Line.Location = New System.Drawing.Point(336, 19)
        Me.CC1Line.MaxDropDownItems = 15
        Me.CC1Line.Name = "CC1Line"
        Me.CC1Line.Size = New System.Drawing.Size(82, 21)
        Me.CC1Line.TabIndex = 144
        Me.CC1Line.ValuesToDiscard = Nothing
        Me.CC1Line.ValuesToKeep = Nothing
        Me.CC1Line.valrevexDisableText = False
        Me.CC1Line.valrevexDpAdditionalValue = Nothing
        Me.CC1Line.valrevexDpMax = 0
        Me.CC1Line.valrevexDpMin = 0
        Me.CC1Line.valrevexDpName = "CC1Line"
        Me.CC1Line.valrevexGrpIndex = 1
        '
        'CC1Left
        '
        Me.CC1Left.BackColor = System.Drawing.SystemColors.Window
        Me.CC1Left.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC1Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC1Left.ForeColor = System.Drawing.Color.Black
        Me.CC1Left.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.CC1Left.ItemHeight = 13
        Me.CC1Left.Location = New System.Drawing.Point(419, 19)
        Me.CC1Left.MaxDropDownItems = 15
        Me.CC1Left.Name = "CC1Left"
        Me.CC1Left.Size = New System.Drawing.Size(58, 21)
        Me.CC1Left.TabIndex = 145
        Me.CC1Left.ValuesToDiscard = Nothing
        Me.CC1Left.ValuesToKeep = Nothing
        Me.CC1Left.valrevexDisableText = False
        Me.CC1Left.valrevexDpAdditionalValue = Nothing
        Me.CC1Left.valrevexDpMax = 0
        Me.CC1Left.valrevexDpMin = 0
        Me.CC1Left.valrevexDpName = "CC1Left"
        Me.CC1Left.valrevexGrpIndex = 1
        '
        'CC2Line
        '
        Me.CC2Line.BackColor = System.Drawing.SystemColors.Window
        Me.CC2Line.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC2Line.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Line.ForeColor = System.Drawing.Color.Black
        Me.CC2Line.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.CC2Line.ItemHeight = 13
        Me.CC2Line.Location = New System.Drawing.Point(336, 42)
        Me.CC2Line.MaxDropDownItems = 15
        Me.CC2Line.Name = "CC2Line"
        Me.CC2Line.Size = New System.Drawing.Size(82, 21)
        Me.CC2Line.TabIndex = 150
        Me.CC2Line.ValuesToDiscard = Nothing
        Me.CC2Line.ValuesToKeep = Nothing
        Me.CC2Line.valrevexDisableText = False
        Me.CC2Line.valrevexDpAdditionalValue = Nothing
        Me.CC2Line.valrevexDpMax = 0
        Me.CC2Line.valrevexDpMin = 0
        Me.CC2Line.valrevexDpName = "CC2Line"
        Me.CC2Line.valrevexGrpIndex = 1
        '
        'CC2Left
        '
        Me.CC2Left.BackColor = System.Drawing.SystemColors.Window
        Me.CC2Left.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.CC2Left.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CC2Left.ForeColor = System.Drawing.Color.Black
        Me.CC2Left.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.CC2Left.ItemHeight = 13
        Me.CC2Left.Location = New System.Drawing.Point(419, 42)
        Me.CC2Left.MaxDropDownItems = 15
        Me.CC2Left.Name = "CC2Left"
        Me.CC2Left.Size = New System.Drawing.Size(58, 21)
        Me.CC2Left.TabIndex = 151
        Me.CC2Left.ValuesToDiscard = Nothing
        Me.CC2Left.ValuesToKeep = Nothing
        Me.CC2Left.valrevexDisableText = False
        Me.CC2Left.valrevexDpAdditionalValue = Nothing
        Me.CC2Left.valrevexDpMax = 0
        Me.CC2Left.valrevexDpMin = 0
        Me.CC2Left.valrevexDpName = "CC2Left"
        Me.CC2Left.valrevexGrpIndex = 1
        '
        'grbVideoSource
        '
        Me.grbVideoSource.Controls.Add(Me.VideoInputStatus)
        Me.grbVideoSource.Controls.Add(Me.lblVideoInputStatus)
        Me.grbVideoSource.Controls.Add(Me.VideoInputAlertEnabled)
        Me.grbVideoSource.Controls.Add(Me.StreamRateWanted)
        Me.grbVideoSource.Controls.Add(Me.StreamRateBoot)
        Me.grbVideoSource.Controls.Add(Me.StreamRateInUse)
        Me.grbVideoSource.Controls.Add(Me.StreamRateForce)
        Me.grbVideoSource.Controls.Add(Me.lblVideoStreamRate)
        Me.grbVideoSource.Controls.Add(Me.Label7)
        Me.grbVideoSource.Controls.Add(Me.Label4)
        Me.grbVideoSource.Controls.Add(Me.Label5)
        Me.grbVideoSource.Controls.Add(Me.Label6)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceWanted)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceBoot)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceInUse)
        Me.grbVideoSource.Controls.Add(Me.VideoSourceForce)
        Me.grbVideoSource.Controls.Add(Me.lblVideoSourceBoot)
        Me.grbVideoSource.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbVideoSource.Location = New System.Drawing.Point(5, 6)
        Me.grbVideoSource.Name = "grbVideoSource"
        Me.grbVideoSource.Size = New System.Drawing.Size(483, 119)
        Me.grbVideoSource.TabIndex = 35
        Me.grbVideoSource.TabStop = False
        Me.grbVideoSource.Text = " Local Video Input"
        '
        'VideoInputStatus
        '
        Me.VideoInputStatus.BackColor = System.Drawing.SystemColors.Control
        Me.VideoInputStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoInputStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputStatus.ForeColor = System.Drawing.Color.Black
        Me.VideoInputStatus.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.VideoInputStatus.Location = New System.Drawing.Point(53, 91)
        Me.VideoInputStatus.Name = "VideoInputStatus"
        Me.VideoInputStatus.Size = New System.Drawing.Size(114, 21)
        Me.VideoInputStatus.TabIndex = 69
        Me.VideoInputStatus.Text = "-"
        Me.VideoInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoInputStatus.valrevexDisableBackColor = False
        Me.VideoInputStatus.valrevexDisableText = False
        Me.VideoInputStatus.valrevexDpName = "VideoInputStatus"
        Me.VideoInputStatus.valrevexGrpIndex = 1
        '
        'lblVideoInputStatus
        '
        Me.lblVideoInputStatus.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoInputStatus.Location = New System.Drawing.Point(6, 91)
        Me.lblVideoInputStatus.Name = "lblVideoInputStatus"
        Me.lblVideoInputStatus.Size = New System.Drawing.Size(45, 21)
        Me.lblVideoInputStatus.TabIndex = 68
        Me.lblVideoInputStatus.Text = "Status"
        Me.lblVideoInputStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoInputStatus.valrevexDpName = "VideoInputStatus"
        Me.lblVideoInputStatus.valrevexGrpIndex = 1
        '
        'VideoInputAlertEnabled
        '
        Me.VideoInputAlertEnabled.BackColor = System.Drawing.SystemColors.Window
        Me.VideoInputAlertEnabled.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoInputAlertEnabled.ForeColor = System.Drawing.Color.Black
        Me.VideoInputAlertEnabled.Location = New System.Drawing.Point(173, 91)
        Me.VideoInputAlertEnabled.Name = "VideoInputAlertEnabled"
        Me.VideoInputAlertEnabled.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.VideoInputAlertEnabled.Size = New System.Drawing.Size(112, 21)
        Me.VideoInputAlertEnabled.TabIndex = 70
        Me.VideoInputAlertEnabled.Text = "Video LOS Alert"
        Me.VideoInputAlertEnabled.UseVisualStyleBackColor = False
        Me.VideoInputAlertEnabled.valrevexAllowCheckedWhenDisabled = False
        Me.VideoInputAlertEnabled.valrevexDisableBackColor = False
        Me.VideoInputAlertEnabled.valrevexDisableText = False
        Me.VideoInputAlertEnabled.valrevexDpName = "VideoInputAlertEnabled"
        Me.VideoInputAlertEnabled.valrevexGrpIndex = 1
        '
        'StreamRateWanted
        '
        Me.StreamRateWanted.BackColor = System.Drawing.SystemColors.Control
        Me.StreamRateWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StreamRateWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateWanted.ForeColor = System.Drawing.Color.Black
        Me.StreamRateWanted.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StreamRateWanted.Location = New System.Drawing.Point(168, 59)
        Me.StreamRateWanted.Name = "StreamRateWanted"
        Me.StreamRateWanted.Size = New System.Drawing.Size(96, 21)
        Me.StreamRateWanted.TabIndex = 57
        Me.StreamRateWanted.Text = "-"
        Me.StreamRateWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StreamRateWanted.valrevexDisableBackColor = False
        Me.StreamRateWanted.valrevexDisableText = False
        Me.StreamRateWanted.valrevexDpName = "StreamRateWanted"
        Me.StreamRateWanted.valrevexGrpIndex = 1
        '
        'StreamRateBoot
        '
        Me.StreamRateBoot.BackColor = System.Drawing.SystemColors.Window
        Me.StreamRateBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StreamRateBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateBoot.ForeColor = System.Drawing.Color.Black
        Me.StreamRateBoot.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.StreamRateBoot.ItemHeight = 13
        Me.StreamRateBoot.Location = New System.Drawing.Point(53, 59)
        Me.StreamRateBoot.MaxDropDownItems = 15
        Me.StreamRateBoot.Name = "StreamRateBoot"
        Me.StreamRateBoot.Size = New System.Drawing.Size(114, 21)
        Me.StreamRateBoot.TabIndex = 54
        Me.StreamRateBoot.ValuesToDiscard = Nothing
        Me.StreamRateBoot.ValuesToKeep = Nothing
        Me.StreamRateBoot.valrevexDisableText = False
        Me.StreamRateBoot.valrevexDpAdditionalValue = Nothing
        Me.StreamRateBoot.valrevexDpMax = 0
        Me.StreamRateBoot.valrevexDpMin = 0
        Me.StreamRateBoot.valrevexDpName = "StreamRateBoot"
        Me.StreamRateBoot.valrevexGrpIndex = 1
        '
        'StreamRateInUse
        '
        Me.StreamRateInUse.BackColor = System.Drawing.SystemColors.Control
        Me.StreamRateInUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StreamRateInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateInUse.ForeColor = System.Drawing.Color.Black
        Me.StreamRateInUse.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.StreamRateInUse.Location = New System.Drawing.Point(381, 59)
        Me.StreamRateInUse.Name = "StreamRateInUse"
        Me.StreamRateInUse.Size = New System.Drawing.Size(96, 21)
        Me.StreamRateInUse.TabIndex = 56
        Me.StreamRateInUse.Text = "-"
        Me.StreamRateInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StreamRateInUse.valrevexDisableBackColor = False
        Me.StreamRateInUse.valrevexDisableText = False
        Me.StreamRateInUse.valrevexDpName = "StreamRateInUse"
        Me.StreamRateInUse.valrevexGrpIndex = 1
        '
        'StreamRateForce
        '
        Me.StreamRateForce.BackColor = System.Drawing.SystemColors.Window
        Me.StreamRateForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.StreamRateForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StreamRateForce.ForeColor = System.Drawing.Color.Black
        Me.StreamRateForce.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.StreamRateForce.ItemHeight = 13
        Me.StreamRateForce.Location = New System.Drawing.Point(265, 59)
        Me.StreamRateForce.MaxDropDownItems = 18
        Me.StreamRateForce.Name = "StreamRateForce"
        Me.StreamRateForce.Size = New System.Drawing.Size(115, 21)
        Me.StreamRateForce.TabIndex = 55
        Me.StreamRateForce.ValuesToDiscard = Nothing
        Me.StreamRateForce.ValuesToKeep = Nothing
        Me.StreamRateForce.valrevexDisableText = False
        Me.StreamRateForce.valrevexDpAdditionalValue = Nothing
        Me.StreamRateForce.valrevexDpMax = 0
        Me.StreamRateForce.valrevexDpMin = 0
        Me.StreamRateForce.valrevexDpName = "StreamRateForce"
        Me.StreamRateForce.valrevexGrpIndex = 1
        '
        'lblVideoStreamRate
        '
        Me.lblVideoStreamRate.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoStreamRate.Location = New System.Drawing.Point(6, 59)
        Me.lblVideoStreamRate.Name = "lblVideoStreamRate"
        Me.lblVideoStreamRate.Size = New System.Drawing.Size(45, 21)
        Me.lblVideoStreamRate.TabIndex = 53
        Me.lblVideoStreamRate.Text = "Bitrate"
        Me.lblVideoStreamRate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoStreamRate.valrevexDpName = "MPEG4Blank"
        Me.lblVideoStreamRate.valrevexGrpIndex = 1
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(168, 17)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(96, 16)
        Me.Label7.TabIndex = 52
        Me.Label7.Text = "Wanted"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(266, 17)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(114, 16)
        Me.Label4.TabIndex = 51
        Me.Label4.Text = "Force"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(381, 17)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "In-Use"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(53, 17)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(113, 16)
        Me.Label6.TabIndex = 49
        Me.Label6.Text = "Boot"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'VideoSourceWanted
        '
        Me.VideoSourceWanted.BackColor = System.Drawing.SystemColors.Control
        Me.VideoSourceWanted.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoSourceWanted.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceWanted.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceWanted.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.VideoSourceWanted.Location = New System.Drawing.Point(168, 36)
        Me.VideoSourceWanted.Name = "VideoSourceWanted"
        Me.VideoSourceWanted.Size = New System.Drawing.Size(96, 21)
        Me.VideoSourceWanted.TabIndex = 38
        Me.VideoSourceWanted.Text = "-"
        Me.VideoSourceWanted.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoSourceWanted.valrevexDisableBackColor = False
        Me.VideoSourceWanted.valrevexDisableText = False
        Me.VideoSourceWanted.valrevexDpName = "VideoSourceWanted"
        Me.VideoSourceWanted.valrevexGrpIndex = 1
        '
        'VideoSourceBoot
        '
        Me.VideoSourceBoot.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceBoot.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceBoot.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceBoot.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceBoot.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.VideoSourceBoot.ItemHeight = 13
        Me.VideoSourceBoot.Location = New System.Drawing.Point(53, 36)
        Me.VideoSourceBoot.MaxDropDownItems = 15
        Me.VideoSourceBoot.Name = "VideoSourceBoot"
        Me.VideoSourceBoot.Size = New System.Drawing.Size(114, 21)
        Me.VideoSourceBoot.TabIndex = 1
        Me.VideoSourceBoot.ValuesToDiscard = Nothing
        Me.VideoSourceBoot.ValuesToKeep = Nothing
        Me.VideoSourceBoot.valrevexDisableText = False
        Me.VideoSourceBoot.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceBoot.valrevexDpMax = 0
        Me.VideoSourceBoot.valrevexDpMin = 0
        Me.VideoSourceBoot.valrevexDpName = "VideoSourceBoot"
        Me.VideoSourceBoot.valrevexGrpIndex = 1
        '
        'VideoSourceInUse
        '
        Me.VideoSourceInUse.BackColor = System.Drawing.SystemColors.Control
        Me.VideoSourceInUse.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.VideoSourceInUse.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceInUse.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceInUse.FormatToType = VALREVEXControls.valrevexLabel.FormatType.None
        Me.VideoSourceInUse.Location = New System.Drawing.Point(381, 36)
        Me.VideoSourceInUse.Name = "VideoSourceInUse"
        Me.VideoSourceInUse.Size = New System.Drawing.Size(96, 21)
        Me.VideoSourceInUse.TabIndex = 31
        Me.VideoSourceInUse.Text = "-"
        Me.VideoSourceInUse.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.VideoSourceInUse.valrevexDisableBackColor = False
        Me.VideoSourceInUse.valrevexDisableText = False
        Me.VideoSourceInUse.valrevexDpName = "VideoSourceInUse"
        Me.VideoSourceInUse.valrevexGrpIndex = 1
        '
        'VideoSourceForce
        '
        Me.VideoSourceForce.BackColor = System.Drawing.SystemColors.Window
        Me.VideoSourceForce.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.VideoSourceForce.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoSourceForce.ForeColor = System.Drawing.Color.Black
        Me.VideoSourceForce.FormatToType = VALREVEXControls.valrevexComboBox.FormatType.None
        Me.VideoSourceForce.ItemHeight = 13
        Me.VideoSourceForce.Location = New System.Drawing.Point(265, 36)
        Me.VideoSourceForce.MaxDropDownItems = 18
        Me.VideoSourceForce.Name = "VideoSourceForce"
        Me.VideoSourceForce.Size = New System.Drawing.Size(115, 21)
        Me.VideoSourceForce.TabIndex = 2
        Me.VideoSourceForce.ValuesToDiscard = Nothing
        Me.VideoSourceForce.ValuesToKeep = Nothing
        Me.VideoSourceForce.valrevexDisableText = False
        Me.VideoSourceForce.valrevexDpAdditionalValue = Nothing
        Me.VideoSourceForce.valrevexDpMax = 0
        Me.VideoSourceForce.valrevexDpMin = 0
        Me.VideoSourceForce.valrevexDpName = "VideoSourceForce"
        Me.VideoSourceForce.valrevexGrpIndex = 1
        '
        'lblVideoSourceBoot
        '
        Me.lblVideoSourceBoot.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVideoSourceBoot.Location = New System.Drawing.Point(6, 36)
        Me.lblVideoSourceBoot.Name = "lblVideoSourceBoot"
        Me.lblVideoSourceBoot.Size = New System.Drawing.Size(45, 21)
        Me.lblVideoSourceBoot.TabIndex = 0
        Me.lblVideoSourceBoot.Text = "Port"
        Me.lblVideoSourceBoot.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblVideoSourceBoot.valrevexDpName = "MPEG4Blank"
        Me.lblVideoSourceBoot.valrevexGrpIndex = 1
        '
        'tabMB
        '
        Me.tabMB.Controls.Add(Me.tcMB)

    End Sub


End Class
