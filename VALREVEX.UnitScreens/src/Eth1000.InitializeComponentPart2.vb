Partial Class Eth1000
    Inherits UnitBaseControl

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentPart2()
        '
        'ValrevexGbePortInfo1
        '
        Me.ValrevexGbePortInfo1.Name = "ValrevexGbePortInfo1"
        Me.ValrevexGbePortInfo1.Size = New System.Drawing.Size(624, 211)
        Me.ValrevexGbePortInfo1.TabIndex = 582
        Me.ValrevexGbePortInfo1.valrevexGrpIndex = 2
        '
        'grbPaddleboard
        '
        Me.grbPaddleboard.Controls.Add(Me.StatusB2)
        Me.grbPaddleboard.Controls.Add(Me.StatusA2)
        Me.grbPaddleboard.Controls.Add(Me.TypeA1)
        Me.grbPaddleboard.Controls.Add(Me.pbStatus)
        Me.grbPaddleboard.Controls.Add(Me.StatusB1)
        Me.grbPaddleboard.Controls.Add(Me.TypeB1)
        Me.grbPaddleboard.Controls.Add(Me.Paddleboard)
        Me.grbPaddleboard.Controls.Add(Me.lblPaddleboard)
        Me.grbPaddleboard.Controls.Add(Me.ModAb)
        Me.grbPaddleboard.Controls.Add(Me.lblExpA1)
        Me.grbPaddleboard.Controls.Add(Me.lblExpB5)
        Me.grbPaddleboard.Controls.Add(Me.StatusA1)
        Me.grbPaddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.grbPaddleboard.Location = New System.Drawing.Point(344, 248)
        Me.grbPaddleboard.Name = "grbPaddleboard"
        Me.grbPaddleboard.Size = New System.Drawing.Size(304, 80)
        Me.grbPaddleboard.TabIndex = 27
        Me.grbPaddleboard.TabStop = False
        Me.grbPaddleboard.Text = "Paddleboard Ports"
        '
        'StatusB2
        '
        Me.StatusB2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB2.Location = New System.Drawing.Point(176, 50)
        Me.StatusB2.Name = "StatusB2"
        Me.StatusB2.Size = New System.Drawing.Size(120, 18)
        Me.StatusB2.TabIndex = 87
        Me.StatusB2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'StatusA2
        '
        Me.StatusA2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA2.Location = New System.Drawing.Point(176, 32)
        Me.StatusA2.Name = "StatusA2"
        Me.StatusA2.Size = New System.Drawing.Size(120, 18)
        Me.StatusA2.TabIndex = 86
        Me.StatusA2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TypeA1
        '
        Me.TypeA1.BackColor = System.Drawing.SystemColors.Control
        Me.TypeA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeA1.ForeColor = System.Drawing.Color.Black
        Me.TypeA1.FormatToType = CType(0, Short)
        Me.TypeA1.Location = New System.Drawing.Point(120, 32)
        Me.TypeA1.Name = "TypeA1"
        Me.TypeA1.Size = New System.Drawing.Size(56, 18)
        Me.TypeA1.TabIndex = 39
        Me.TypeA1.Text = "-"
        Me.TypeA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeA1.valrevexDisableBackColor = False
        Me.TypeA1.valrevexDisableText = False
        Me.TypeA1.valrevexDpName = "TypeA"
        Me.TypeA1.valrevexGrpIndex = 4
        '
        'pbStatus
        '
        Me.pbStatus.BackColor = System.Drawing.SystemColors.Control
        Me.pbStatus.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pbStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pbStatus.ForeColor = System.Drawing.Color.Black
        Me.pbStatus.FormatToType = CType(0, Short)
        Me.pbStatus.Location = New System.Drawing.Point(176, 14)
        Me.pbStatus.Name = "pbStatus"
        Me.pbStatus.Size = New System.Drawing.Size(120, 18)
        Me.pbStatus.TabIndex = 63
        Me.pbStatus.Text = "-"
        Me.pbStatus.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.pbStatus.valrevexDisableBackColor = False
        Me.pbStatus.valrevexDisableText = False
        Me.pbStatus.valrevexDpName = "GmiiStatus"
        Me.pbStatus.valrevexGrpIndex = 4
        '
        'StatusB1
        '
        Me.StatusB1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusB1.ForeColor = System.Drawing.Color.Black
        Me.StatusB1.FormatToType = CType(0, Short)
        Me.StatusB1.Location = New System.Drawing.Point(176, 50)
        Me.StatusB1.Name = "StatusB1"
        Me.StatusB1.Size = New System.Drawing.Size(108, 18)
        Me.StatusB1.TabIndex = 55
        Me.StatusB1.Text = "-"
        Me.StatusB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusB1.valrevexDisableBackColor = False
        Me.StatusB1.valrevexDisableText = False
        Me.StatusB1.valrevexDpName = "ModuleStatusB"
        Me.StatusB1.valrevexGrpIndex = 4
        '
        'TypeB1
        '
        Me.TypeB1.BackColor = System.Drawing.SystemColors.Control
        Me.TypeB1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.TypeB1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TypeB1.ForeColor = System.Drawing.Color.Black
        Me.TypeB1.FormatToType = CType(0, Short)
        Me.TypeB1.Location = New System.Drawing.Point(120, 50)
        Me.TypeB1.Name = "TypeB1"
        Me.TypeB1.Size = New System.Drawing.Size(56, 18)
        Me.TypeB1.TabIndex = 41
        Me.TypeB1.Text = "-"
        Me.TypeB1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.TypeB1.valrevexDisableBackColor = False
        Me.TypeB1.valrevexDisableText = False
        Me.TypeB1.valrevexDpName = "TypeB"
        Me.TypeB1.valrevexGrpIndex = 4
        '
        'Paddleboard
        '
        Me.Paddleboard.BackColor = System.Drawing.SystemColors.Control
        Me.Paddleboard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Paddleboard.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Paddleboard.ForeColor = System.Drawing.Color.Black
        Me.Paddleboard.FormatToType = CType(0, Short)
        Me.Paddleboard.Location = New System.Drawing.Point(120, 14)
        Me.Paddleboard.Name = "Paddleboard"
        Me.Paddleboard.Size = New System.Drawing.Size(56, 18)
        Me.Paddleboard.TabIndex = 35
        Me.Paddleboard.Text = "-"
        Me.Paddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Paddleboard.valrevexDisableBackColor = False
        Me.Paddleboard.valrevexDisableText = False
        Me.Paddleboard.valrevexDpName = "PaddleBoard"
        Me.Paddleboard.valrevexGrpIndex = 4
        '
        'lblPaddleboard
        '
        Me.lblPaddleboard.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPaddleboard.Location = New System.Drawing.Point(8, 14)
        Me.lblPaddleboard.Name = "lblPaddleboard"
        Me.lblPaddleboard.Size = New System.Drawing.Size(114, 18)
        Me.lblPaddleboard.TabIndex = 36
        Me.lblPaddleboard.Text = "Paddleboard"
        Me.lblPaddleboard.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPaddleboard.valrevexDpName = "PaddleBoard"
        Me.lblPaddleboard.valrevexGrpIndex = 4
        '
        'ModAb
        '
        Me.ModAb.disableColor = System.Drawing.SystemColors.ControlDark
        Me.ModAb.enableColor = System.Drawing.SystemColors.ControlDarkDark
        Me.ModAb.Location = New System.Drawing.Point(4, 27)
        Me.ModAb.Name = "ModAb"
        Me.ModAb.Size = New System.Drawing.Size(24, 36)
        Me.ModAb.TabIndex = 85
        Me.ModAb.valrevexEnabled = False
        Me.ModAb.valrevexHeight = 36
        Me.ModAb.valrevexWidth = 24
        '
        'lblExpA1
        '
        Me.lblExpA1.Enabled = False
        Me.lblExpA1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpA1.Location = New System.Drawing.Point(8, 32)
        Me.lblExpA1.Name = "lblExpA1"
        Me.lblExpA1.Size = New System.Drawing.Size(120, 18)
        Me.lblExpA1.TabIndex = 40
        Me.lblExpA1.Text = "     Module A (1-4)"
        Me.lblExpA1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpA1.valrevexDpName = "TypeA"
        Me.lblExpA1.valrevexGrpIndex = 4
        '
        'lblExpB5
        '
        Me.lblExpB5.Enabled = False
        Me.lblExpB5.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblExpB5.Location = New System.Drawing.Point(8, 50)
        Me.lblExpB5.Name = "lblExpB5"
        Me.lblExpB5.Size = New System.Drawing.Size(120, 18)
        Me.lblExpB5.TabIndex = 42
        Me.lblExpB5.Text = "     Module B (5-8)"
        Me.lblExpB5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblExpB5.valrevexDpName = "TypeB"
        Me.lblExpB5.valrevexGrpIndex = 4
        '
        'StatusA1
        '
        Me.StatusA1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusA1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.StatusA1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StatusA1.ForeColor = System.Drawing.Color.Black
        Me.StatusA1.FormatToType = CType(0, Short)
        Me.StatusA1.Location = New System.Drawing.Point(176, 32)
        Me.StatusA1.Name = "StatusA1"
        Me.StatusA1.Size = New System.Drawing.Size(108, 18)
        Me.StatusA1.TabIndex = 54
        Me.StatusA1.Text = "-"
        Me.StatusA1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StatusA1.valrevexDisableBackColor = False
        Me.StatusA1.valrevexDisableText = False
        Me.StatusA1.valrevexDpName = "ModuleStatusA"
        Me.StatusA1.valrevexGrpIndex = 4
        '
        'grbPeaks
        '
        Me.grbPeaks.Controls.Add(Me.PeakValid)
        Me.grbPeaks.Controls.Add(Me.lblPeakValid)
        Me.grbPeaks.Controls.Add(Me.PeakRatePeriod)
        Me.grbPeaks.Controls.Add(Me.lblPeakRatePeriod)
        Me.grbPeaks.Controls.Add(Me.clrCV)
        Me.grbPeaks.Controls.Add(Me.clrPkHist)
        Me.grbPeaks.Controls.Add(Me.clrAll)
        Me.grbPeaks.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbPeaks.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbPeaks.Location = New System.Drawing.Point(4, 248)
        Me.grbPeaks.Name = "grbPeaks"
        Me.grbPeaks.Size = New System.Drawing.Size(304, 80)
        Me.grbPeaks.TabIndex = 344
        Me.grbPeaks.TabStop = False
        Me.grbPeaks.Text = "Peaks and Counters Control"
        '
        'PeakValid
        '
        Me.PeakValid.BackColor = System.Drawing.SystemColors.Control
        Me.PeakValid.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PeakValid.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakValid.ForeColor = System.Drawing.Color.Black
        Me.PeakValid.FormatToType = CType(0, Short)
        Me.PeakValid.Location = New System.Drawing.Point(156, 33)
        Me.PeakValid.Name = "PeakValid"
        Me.PeakValid.Size = New System.Drawing.Size(136, 19)
        Me.PeakValid.TabIndex = 868
        Me.PeakValid.Text = "-"
        Me.PeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.PeakValid.valrevexDisableBackColor = False
        Me.PeakValid.valrevexDisableText = False
        Me.PeakValid.valrevexDpName = "PeakValid"
        Me.PeakValid.valrevexGrpIndex = 2
        '
        'lblPeakValid
        '
        Me.lblPeakValid.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakValid.Location = New System.Drawing.Point(8, 33)
        Me.lblPeakValid.Name = "lblPeakValid"
        Me.lblPeakValid.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakValid.TabIndex = 867
        Me.lblPeakValid.Text = "Last Clear Peaks"
        Me.lblPeakValid.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakValid.valrevexDpName = "PeakValid"
        Me.lblPeakValid.valrevexGrpIndex = 2
        '
        'PeakRatePeriod
        '
        Me.PeakRatePeriod.BackColor = System.Drawing.SystemColors.Window
        Me.PeakRatePeriod.DrawMode = System.Windows.Forms.DrawMode.OwnerDrawFixed
        Me.PeakRatePeriod.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.PeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PeakRatePeriod.ForeColor = System.Drawing.Color.Black
        Me.PeakRatePeriod.FormatToType = CType(0, Short)
        Me.PeakRatePeriod.ItemHeight = 13
        Me.PeakRatePeriod.Location = New System.Drawing.Point(156, 14)
        Me.PeakRatePeriod.MaxDropDownItems = 24
        Me.PeakRatePeriod.Name = "PeakRatePeriod"
        Me.PeakRatePeriod.Size = New System.Drawing.Size(136, 19)
        Me.PeakRatePeriod.TabIndex = 866
        Me.PeakRatePeriod.valrevexDisableText = False
        Me.PeakRatePeriod.valrevexDpAdditionalValue = "-"
        Me.PeakRatePeriod.valrevexDpMax = 15
        Me.PeakRatePeriod.valrevexDpMin = 1
        Me.PeakRatePeriod.valrevexDpName = "PeakDuration"
        Me.PeakRatePeriod.valrevexGrpIndex = 1
        '
        'lblPeakRatePeriod
        '
        Me.lblPeakRatePeriod.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPeakRatePeriod.Location = New System.Drawing.Point(8, 14)
        Me.lblPeakRatePeriod.Name = "lblPeakRatePeriod"
        Me.lblPeakRatePeriod.Size = New System.Drawing.Size(96, 19)
        Me.lblPeakRatePeriod.TabIndex = 865
        Me.lblPeakRatePeriod.Text = "Peaks for Last"
        Me.lblPeakRatePeriod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPeakRatePeriod.valrevexDpName = "PeakDuration"
        Me.lblPeakRatePeriod.valrevexGrpIndex = 1
        '
        'clrCV
        '
        Me.clrCV.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrCV.BackColor = System.Drawing.SystemColors.Control
        Me.clrCV.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrCV.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrCV.ForeColor = System.Drawing.Color.Black
        Me.clrCV.Location = New System.Drawing.Point(6, 56)
        Me.clrCV.Name = "clrCV"
        Me.clrCV.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrCV.Size = New System.Drawing.Size(98, 18)
        Me.clrCV.TabIndex = 864
        Me.clrCV.Text = "Clear CV Counts"
        Me.clrCV.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrCV.UseVisualStyleBackColor = False
        Me.clrCV.valrevexDisableBackColor = False
        Me.clrCV.valrevexDisableText = False
        Me.clrCV.valrevexDpName = "clrCvCount"
        Me.clrCV.valrevexGrpIndex = 55
        Me.clrCV.Visible = False
        '
        'clrPkHist
        '
        Me.clrPkHist.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrPkHist.BackColor = System.Drawing.SystemColors.Control
        Me.clrPkHist.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrPkHist.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrPkHist.ForeColor = System.Drawing.Color.Black
        Me.clrPkHist.Location = New System.Drawing.Point(104, 56)
        Me.clrPkHist.Name = "clrPkHist"
        Me.clrPkHist.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrPkHist.Size = New System.Drawing.Size(98, 18)
        Me.clrPkHist.TabIndex = 863
        Me.clrPkHist.Text = "Clear Peaks"
        Me.clrPkHist.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrPkHist.UseVisualStyleBackColor = False
        Me.clrPkHist.valrevexDisableBackColor = False
        Me.clrPkHist.valrevexDisableText = False
        Me.clrPkHist.valrevexDpName = "clrPeakHistory"
        Me.clrPkHist.valrevexGrpIndex = 55
        Me.clrPkHist.Visible = False
        '
        'clrAll
        '
        Me.clrAll.Appearance = System.Windows.Forms.Appearance.Button
        Me.clrAll.BackColor = System.Drawing.SystemColors.Control
        Me.clrAll.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.clrAll.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.clrAll.ForeColor = System.Drawing.Color.Black
        Me.clrAll.Location = New System.Drawing.Point(202, 56)
        Me.clrAll.Name = "clrAll"
        Me.clrAll.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.clrAll.Size = New System.Drawing.Size(98, 18)
        Me.clrAll.TabIndex = 615
        Me.clrAll.Text = "Clear All"
        Me.clrAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.clrAll.UseVisualStyleBackColor = False
        Me.clrAll.valrevexDisableBackColor = False
        Me.clrAll.valrevexDisableText = False
        Me.clrAll.valrevexDpName = "ClrAll"
        Me.clrAll.valrevexGrpIndex = 55
        Me.clrAll.Visible = False
        '
        'grbSlots
        '
        Me.grbSlots.Controls.Add(Me.NumSlots4m)
        Me.grbSlots.Controls.Add(Me.Topology4m)
        Me.grbSlots.Controls.Add(Me.NumSlots3m)
        Me.grbSlots.Controls.Add(Me.Topology3m)
        Me.grbSlots.Controls.Add(Me.NumSlots2m)
        Me.grbSlots.Controls.Add(Me.Topology2m)
        Me.grbSlots.Controls.Add(Me.NumSlots1m)
        Me.grbSlots.Controls.Add(Me.Topology1m)
        Me.grbSlots.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSlots.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSlots.Location = New System.Drawing.Point(280, 300)
        Me.grbSlots.Name = "grbSlots"
        Me.grbSlots.Size = New System.Drawing.Size(80, 56)
        Me.grbSlots.TabIndex = 351
        Me.grbSlots.TabStop = False
        Me.grbSlots.Visible = False
        '
        'NumSlots4m
        '
        Me.NumSlots4m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots4m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots4m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots4m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots4m.FormatToType = CType(0, Short)
        Me.NumSlots4m.Location = New System.Drawing.Point(52, 29)
        Me.NumSlots4m.Name = "NumSlots4m"
        Me.NumSlots4m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots4m.TabIndex = 978
        Me.NumSlots4m.Text = "-"
        Me.NumSlots4m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots4m.valrevexDisableBackColor = False
        Me.NumSlots4m.valrevexDisableText = False
        Me.NumSlots4m.valrevexDpArrayIndex = 3
        Me.NumSlots4m.valrevexDpName = "NumSlots"
        Me.NumSlots4m.valrevexGrpIndex = 1
        '
        'Topology4m
        '
        Me.Topology4m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology4m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology4m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology4m.ForeColor = System.Drawing.Color.Black
        Me.Topology4m.FormatToType = CType(0, Short)
        Me.Topology4m.Location = New System.Drawing.Point(52, 10)
        Me.Topology4m.Name = "Topology4m"
        Me.Topology4m.Size = New System.Drawing.Size(16, 18)
        Me.Topology4m.TabIndex = 977
        Me.Topology4m.Text = "-"
        Me.Topology4m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology4m.valrevexDisableBackColor = False
        Me.Topology4m.valrevexDisableText = False
        Me.Topology4m.valrevexDpArrayIndex = 3
        Me.Topology4m.valrevexDpName = "Topology"
        Me.Topology4m.valrevexGrpIndex = 1
        '
        'NumSlots3m
        '
        Me.NumSlots3m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots3m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots3m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots3m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots3m.FormatToType = CType(0, Short)
        Me.NumSlots3m.Location = New System.Drawing.Point(36, 28)
        Me.NumSlots3m.Name = "NumSlots3m"
        Me.NumSlots3m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots3m.TabIndex = 976
        Me.NumSlots3m.Text = "-"
        Me.NumSlots3m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots3m.valrevexDisableBackColor = False
        Me.NumSlots3m.valrevexDisableText = False
        Me.NumSlots3m.valrevexDpArrayIndex = 2
        Me.NumSlots3m.valrevexDpName = "NumSlots"
        Me.NumSlots3m.valrevexGrpIndex = 1
        '
        'Topology3m
        '
        Me.Topology3m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology3m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology3m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology3m.ForeColor = System.Drawing.Color.Black
        Me.Topology3m.FormatToType = CType(0, Short)
        Me.Topology3m.Location = New System.Drawing.Point(36, 10)
        Me.Topology3m.Name = "Topology3m"
        Me.Topology3m.Size = New System.Drawing.Size(16, 18)
        Me.Topology3m.TabIndex = 975
        Me.Topology3m.Text = "-"
        Me.Topology3m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology3m.valrevexDisableBackColor = False
        Me.Topology3m.valrevexDisableText = False
        Me.Topology3m.valrevexDpArrayIndex = 2
        Me.Topology3m.valrevexDpName = "Topology"
        Me.Topology3m.valrevexGrpIndex = 1
        '
        'NumSlots2m
        '
        Me.NumSlots2m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots2m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots2m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots2m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots2m.FormatToType = CType(0, Short)
        Me.NumSlots2m.Location = New System.Drawing.Point(20, 28)
        Me.NumSlots2m.Name = "NumSlots2m"
        Me.NumSlots2m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots2m.TabIndex = 974
        Me.NumSlots2m.Text = "-"
        Me.NumSlots2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots2m.valrevexDisableBackColor = False
        Me.NumSlots2m.valrevexDisableText = False
        Me.NumSlots2m.valrevexDpArrayIndex = 1
        Me.NumSlots2m.valrevexDpName = "NumSlots"
        Me.NumSlots2m.valrevexGrpIndex = 1
        '
        'Topology2m
        '
        Me.Topology2m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology2m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology2m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology2m.ForeColor = System.Drawing.Color.Black
        Me.Topology2m.FormatToType = CType(0, Short)
        Me.Topology2m.Location = New System.Drawing.Point(20, 10)
        Me.Topology2m.Name = "Topology2m"
        Me.Topology2m.Size = New System.Drawing.Size(16, 18)
        Me.Topology2m.TabIndex = 973
        Me.Topology2m.Text = "-"
        Me.Topology2m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology2m.valrevexDisableBackColor = False
        Me.Topology2m.valrevexDisableText = False
        Me.Topology2m.valrevexDpArrayIndex = 1
        Me.Topology2m.valrevexDpName = "Topology"
        Me.Topology2m.valrevexGrpIndex = 1
        '
        'NumSlots1m
        '
        Me.NumSlots1m.BackColor = System.Drawing.SystemColors.Control
        Me.NumSlots1m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.NumSlots1m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NumSlots1m.ForeColor = System.Drawing.Color.Black
        Me.NumSlots1m.FormatToType = CType(0, Short)
        Me.NumSlots1m.Location = New System.Drawing.Point(4, 28)
        Me.NumSlots1m.Name = "NumSlots1m"
        Me.NumSlots1m.Size = New System.Drawing.Size(16, 18)
        Me.NumSlots1m.TabIndex = 972
        Me.NumSlots1m.Text = "-"
        Me.NumSlots1m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.NumSlots1m.valrevexDisableBackColor = False
        Me.NumSlots1m.valrevexDisableText = False
        Me.NumSlots1m.valrevexDpName = "NumSlots"
        Me.NumSlots1m.valrevexGrpIndex = 1
        '
        'Topology1m
        '
        Me.Topology1m.BackColor = System.Drawing.SystemColors.Control
        Me.Topology1m.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Topology1m.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Topology1m.ForeColor = System.Drawing.Color.Black
        Me.Topology1m.FormatToType = CType(0, Short)
        Me.Topology1m.Location = New System.Drawing.Point(4, 10)
        Me.Topology1m.Name = "Topology1m"
        Me.Topology1m.Size = New System.Drawing.Size(16, 18)
        Me.Topology1m.TabIndex = 971
        Me.Topology1m.Text = "-"
        Me.Topology1m.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Topology1m.valrevexDisableBackColor = False
        Me.Topology1m.valrevexDisableText = False
        Me.Topology1m.valrevexDpName = "Topology"
        Me.Topology1m.valrevexGrpIndex = 1
        '
        'TabTdm
        '
        Me.TabTdm.Controls.Add(Me.grbLoadDefaults)
        Me.TabTdm.Controls.Add(Me.grbSecurity)
        Me.TabTdm.Controls.Add(Me.grbNetworkSetup)
        Me.TabTdm.Controls.Add(Me.grbTdmSetup)
        Me.TabTdm.Location = New System.Drawing.Point(4, 23)
        Me.TabTdm.Name = "TabTdm"
        Me.TabTdm.Size = New System.Drawing.Size(680, 583)
        Me.TabTdm.TabIndex = 14
        Me.TabTdm.Text = "Line Setup"
        Me.TabTdm.UseVisualStyleBackColor = True
        '
        'grbLoadDefaults
        '
        Me.grbLoadDefaults.Controls.Add(Me.ldflt1)
        Me.grbLoadDefaults.Controls.Add(Me.FwVersion2)
        Me.grbLoadDefaults.Controls.Add(Me.cmdLoadDefaults)
        Me.grbLoadDefaults.Controls.Add(Me.LoadDefaults9)
        Me.grbLoadDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbLoadDefaults.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbLoadDefaults.Location = New System.Drawing.Point(316, 486)
        Me.grbLoadDefaults.Name = "grbLoadDefaults"
        Me.grbLoadDefaults.Size = New System.Drawing.Size(300, 63)
        Me.grbLoadDefaults.TabIndex = 352
        Me.grbLoadDefaults.TabStop = False
        '
        'ldflt1
        '
        Me.ldflt1.BackColor = System.Drawing.SystemColors.Control
        Me.ldflt1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ldflt1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ldflt1.ForeColor = System.Drawing.Color.Black
        Me.ldflt1.FormatToType = CType(0, Short)
        Me.ldflt1.Location = New System.Drawing.Point(30, 22)
        Me.ldflt1.Name = "ldflt1"
        Me.ldflt1.Size = New System.Drawing.Size(48, 21)
        Me.ldflt1.TabIndex = 868
        Me.ldflt1.Text = "-"
        Me.ldflt1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ldflt1.valrevexDisableBackColor = False
        Me.ldflt1.valrevexDisableText = False
        Me.ldflt1.valrevexDpName = "LoadDefaults"
        Me.ldflt1.valrevexGrpIndex = 2
        Me.ldflt1.Visible = False
        '
        'FwVersion2
        '
        Me.FwVersion2.BackColor = System.Drawing.SystemColors.Control
        Me.FwVersion2.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FwVersion2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FwVersion2.ForeColor = System.Drawing.Color.Black
        Me.FwVersion2.FormatToType = CType(0, Short)
        Me.FwVersion2.Location = New System.Drawing.Point(235, 22)
        Me.FwVersion2.Name = "FwVersion2"
        Me.FwVersion2.Size = New System.Drawing.Size(48, 21)
        Me.FwVersion2.TabIndex = 867
        Me.FwVersion2.Text = "-"
        Me.FwVersion2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.FwVersion2.valrevexDisableBackColor = False
        Me.FwVersion2.valrevexDisableText = False
        Me.FwVersion2.valrevexDpName = "Firmware Version"
        Me.FwVersion2.valrevexGrpIndex = 1
        Me.FwVersion2.Visible = False
        '
        'cmdLoadDefaults
        '
        Me.cmdLoadDefaults.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.cmdLoadDefaults.Location = New System.Drawing.Point(90, 22)
        Me.cmdLoadDefaults.Name = "cmdLoadDefaults"
        Me.cmdLoadDefaults.Size = New System.Drawing.Size(120, 21)
        Me.cmdLoadDefaults.TabIndex = 626
        Me.cmdLoadDefaults.Text = "Load Defaults"
        '
        'LoadDefaults9
        '
        Me.LoadDefaults9.BackColor = System.Drawing.SystemColors.Window
        Me.LoadDefaults9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LoadDefaults9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LoadDefaults9.ForeColor = System.Drawing.Color.Black
        Me.LoadDefaults9.FormatToType = CType(0, Short)
        Me.LoadDefaults9.ItemHeight = 13
        Me.LoadDefaults9.Location = New System.Drawing.Point(92, 22)
        Me.LoadDefaults9.MaxDropDownItems = 15
        Me.LoadDefaults9.Name = "LoadDefaults9"
        Me.LoadDefaults9.Size = New System.Drawing.Size(116, 21)
        Me.LoadDefaults9.TabIndex = 866
        Me.LoadDefaults9.valrevexDisableText = False
        Me.LoadDefaults9.valrevexDpAdditionalValue = "0"
        Me.LoadDefaults9.valrevexDpMax = 0
        Me.LoadDefaults9.valrevexDpMin = 0
        Me.LoadDefaults9.valrevexDpName = "LoadDefaults"
        Me.LoadDefaults9.valrevexGrpIndex = 2
        '
        'grbSecurity
        '
        Me.grbSecurity.Controls.Add(Me.SecurityMode1)
        Me.grbSecurity.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbSecurity.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbSecurity.Location = New System.Drawing.Point(6, 486)
        Me.grbSecurity.Name = "grbSecurity"
        Me.grbSecurity.Size = New System.Drawing.Size(300, 63)
        Me.grbSecurity.TabIndex = 351
        Me.grbSecurity.TabStop = False
        Me.grbSecurity.Text = "Security Mode"
        '
        'SecurityMode1
        '
        Me.SecurityMode1.BackColor = System.Drawing.SystemColors.Window
        Me.SecurityMode1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.SecurityMode1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SecurityMode1.ForeColor = System.Drawing.Color.Black
        Me.SecurityMode1.FormatToType = CType(0, Short)
        Me.SecurityMode1.ItemHeight = 13
        Me.SecurityMode1.Location = New System.Drawing.Point(90, 22)
        Me.SecurityMode1.MaxDropDownItems = 15
        Me.SecurityMode1.Name = "SecurityMode1"
        Me.SecurityMode1.Size = New System.Drawing.Size(120, 21)
        Me.SecurityMode1.TabIndex = 15
        Me.SecurityMode1.Tag = "-"
        Me.SecurityMode1.valrevexDisableText = False
        Me.SecurityMode1.valrevexDpAdditionalValue = "0"
        Me.SecurityMode1.valrevexDpMax = 0
        Me.SecurityMode1.valrevexDpMin = 0
        Me.SecurityMode1.valrevexDpName = "SecurityMode"
        Me.SecurityMode1.valrevexGrpIndex = 1
        '
        'grbNetworkSetup
        '
        Me.grbNetworkSetup.Controls.Add(Me.FrameMode)
        Me.grbNetworkSetup.Controls.Add(Me.lblFrameMode)
        Me.grbNetworkSetup.Controls.Add(Me.lblPortMode)
        Me.grbNetworkSetup.Controls.Add(Me.LinePortMode)
        Me.grbNetworkSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbNetworkSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbNetworkSetup.Location = New System.Drawing.Point(6, 8)
        Me.grbNetworkSetup.Name = "grbNetworkSetup"
        Me.grbNetworkSetup.Size = New System.Drawing.Size(610, 43)
        Me.grbNetworkSetup.TabIndex = 350
        Me.grbNetworkSetup.TabStop = False
        '
        'FrameMode
        '
        Me.FrameMode.BackColor = System.Drawing.SystemColors.Window
        Me.FrameMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.FrameMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FrameMode.ForeColor = System.Drawing.Color.Black
        Me.FrameMode.FormatToType = CType(0, Short)
        Me.FrameMode.ItemHeight = 13
        Me.FrameMode.Location = New System.Drawing.Point(420, 14)
        Me.FrameMode.MaxDropDownItems = 15
        Me.FrameMode.Name = "FrameMode"
        Me.FrameMode.Size = New System.Drawing.Size(130, 21)
        Me.FrameMode.TabIndex = 602
        Me.FrameMode.valrevexDisableText = False
        Me.FrameMode.valrevexDpAdditionalValue = "0"
        Me.FrameMode.valrevexDpMax = 0
        Me.FrameMode.valrevexDpMin = 0
        Me.FrameMode.valrevexDpName = "FrameMode"
        Me.FrameMode.valrevexGrpIndex = 1
        '
        'lblFrameMode
        '
        Me.lblFrameMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFrameMode.Location = New System.Drawing.Point(362, 14)
        Me.lblFrameMode.Name = "lblFrameMode"
        Me.lblFrameMode.Size = New System.Drawing.Size(56, 21)
        Me.lblFrameMode.TabIndex = 494
        Me.lblFrameMode.Text = "Framing"
        Me.lblFrameMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFrameMode.valrevexDpName = "FrameMode"
        Me.lblFrameMode.valrevexGrpIndex = 1
        '
        'lblPortMode
        '
        Me.lblPortMode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPortMode.Location = New System.Drawing.Point(46, 14)
        Me.lblPortMode.Name = "lblPortMode"
        Me.lblPortMode.Size = New System.Drawing.Size(90, 21)
        Me.lblPortMode.TabIndex = 486
        Me.lblPortMode.Text = "Line Port Mode"
        Me.lblPortMode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblPortMode.valrevexDpName = "PortMode"
        Me.lblPortMode.valrevexGrpIndex = 1
        '
        'LinePortMode
        '
        Me.LinePortMode.BackColor = System.Drawing.SystemColors.Window
        Me.LinePortMode.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.LinePortMode.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LinePortMode.ForeColor = System.Drawing.Color.Black
        Me.LinePortMode.FormatToType = CType(0, Short)
        Me.LinePortMode.ItemHeight = 13
        Me.LinePortMode.Location = New System.Drawing.Point(142, 14)
        Me.LinePortMode.MaxDropDownItems = 15
        Me.LinePortMode.Name = "LinePortMode"
        Me.LinePortMode.Size = New System.Drawing.Size(130, 21)
        Me.LinePortMode.TabIndex = 610
        Me.LinePortMode.valrevexDisableText = False
        Me.LinePortMode.valrevexDpAdditionalValue = "0"
        Me.LinePortMode.valrevexDpMax = 0
        Me.LinePortMode.valrevexDpMin = 0
        Me.LinePortMode.valrevexDpName = "PortMode"
        Me.LinePortMode.valrevexGrpIndex = 1
        '
        'grbTdmSetup
        '
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_4)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_3)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_2)
        Me.grbTdmSetup.Controls.Add(Me.lblEther100Mode)
        Me.grbTdmSetup.Controls.Add(Me.E100Mode_1)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm4)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm3)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm2)
        Me.grbTdmSetup.Controls.Add(Me.lblTdm1)
        Me.grbTdmSetup.Controls.Add(Me.Topology4)
        Me.grbTdmSetup.Controls.Add(Me.Topology3)
        Me.grbTdmSetup.Controls.Add(Me.Topology2)
        Me.grbTdmSetup.Controls.Add(Me.lblTopology)
        Me.grbTdmSetup.Controls.Add(Me.Topology1x)
        Me.grbTdmSetup.Controls.Add(Me.ValrevexGbeTdmIn1)
        Me.grbTdmSetup.Controls.Add(Me.ValrevexGbeTdmSlots1)
        Me.grbTdmSetup.Controls.Add(Me.NumSlots4)
        Me.grbTdmSetup.Controls.Add(Me.NumSlots3)
        Me.grbTdmSetup.Controls.Add(Me.NumSlots2)
        Me.grbTdmSetup.Controls.Add(Me.lblNumSlots)
        Me.grbTdmSetup.Controls.Add(Me.NumSlots1)
        Me.grbTdmSetup.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.grbTdmSetup.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.grbTdmSetup.Location = New System.Drawing.Point(6, 56)
        Me.grbTdmSetup.Name = "grbTdmSetup"
        Me.grbTdmSetup.Size = New System.Drawing.Size(610, 418)
        Me.grbTdmSetup.TabIndex = 349
        Me.grbTdmSetup.TabStop = False
        Me.grbTdmSetup.Text = "TDM pipe Setup"
        '
        'E100Mode_4
        '
        Me.E100Mode_4.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_4.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_4.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_4.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_4.Location = New System.Drawing.Point(491, 394)
        Me.E100Mode_4.Name = "E100Mode_4"
        Me.E100Mode_4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_4.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_4.TabIndex = 976
        Me.E100Mode_4.UseVisualStyleBackColor = False
        Me.E100Mode_4.valrevexDisableBackColor = False
        Me.E100Mode_4.valrevexDisableText = False
        Me.E100Mode_4.valrevexDpArrayIndex = 3
        Me.E100Mode_4.valrevexDpName = "TdmE100"
        Me.E100Mode_4.valrevexGrpIndex = 15
        Me.E100Mode_4.Visible = False
        '
        'E100Mode_3
        '
        Me.E100Mode_3.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_3.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_3.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_3.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_3.Location = New System.Drawing.Point(382, 394)
        Me.E100Mode_3.Name = "E100Mode_3"
        Me.E100Mode_3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_3.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_3.TabIndex = 975
        Me.E100Mode_3.UseVisualStyleBackColor = False
        Me.E100Mode_3.valrevexDisableBackColor = False
        Me.E100Mode_3.valrevexDisableText = False
        Me.E100Mode_3.valrevexDpArrayIndex = 2
        Me.E100Mode_3.valrevexDpName = "TdmE100"
        Me.E100Mode_3.valrevexGrpIndex = 15
        Me.E100Mode_3.Visible = False
        '
        'E100Mode_2
        '
        Me.E100Mode_2.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_2.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_2.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_2.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_2.Location = New System.Drawing.Point(273, 394)
        Me.E100Mode_2.Name = "E100Mode_2"
        Me.E100Mode_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.E100Mode_2.Size = New System.Drawing.Size(21, 21)
        Me.E100Mode_2.TabIndex = 974
        Me.E100Mode_2.UseVisualStyleBackColor = False
        Me.E100Mode_2.valrevexDisableBackColor = False
        Me.E100Mode_2.valrevexDisableText = False
        Me.E100Mode_2.valrevexDpArrayIndex = 1
        Me.E100Mode_2.valrevexDpName = "TdmE100"
        Me.E100Mode_2.valrevexGrpIndex = 15
        Me.E100Mode_2.Visible = False
        '
        'lblEther100Mode
        '
        Me.lblEther100Mode.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEther100Mode.Location = New System.Drawing.Point(5, 394)
        Me.lblEther100Mode.Name = "lblEther100Mode"
        Me.lblEther100Mode.Size = New System.Drawing.Size(114, 21)
        Me.lblEther100Mode.TabIndex = 973
        Me.lblEther100Mode.Text = "Contains Ether-100"
        Me.lblEther100Mode.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblEther100Mode.valrevexDpName = "TdmE100"
        Me.lblEther100Mode.valrevexGrpIndex = 15
        Me.lblEther100Mode.Visible = False
        '
        'E100Mode_1
        '
        Me.E100Mode_1.BackColor = System.Drawing.SystemColors.Window
        Me.E100Mode_1.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.E100Mode_1.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.E100Mode_1.ForeColor = System.Drawing.Color.Black
        Me.E100Mode_1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.E100Mode_1.Location = New System.Drawing.Point(164, 394)
        Me.E100Mode_1.Name = "E100Mode_1"
        Me.E100Mode_1.RightToLeft = System.Windows.Forms.RightToLeft.No
    End Sub

End Class
